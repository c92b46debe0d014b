' Plain stand-in for DevExpress.DashboardWin.Bars.EditQueryBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditQueryBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
