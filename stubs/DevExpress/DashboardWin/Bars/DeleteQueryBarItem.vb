' Plain stand-in for DevExpress.DashboardWin.Bars.DeleteQueryBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DeleteQueryBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
