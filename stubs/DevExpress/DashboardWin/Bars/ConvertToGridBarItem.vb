' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToGridBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToGridBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
