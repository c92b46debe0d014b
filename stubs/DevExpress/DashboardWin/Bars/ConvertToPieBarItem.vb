' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToPieBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToPieBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
