' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToPieMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToPieMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
