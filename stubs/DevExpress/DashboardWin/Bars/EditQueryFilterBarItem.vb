' Plain stand-in for DevExpress.DashboardWin.Bars.EditQueryFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditQueryFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
