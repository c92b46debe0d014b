' Plain stand-in for DevExpress.DashboardWin.Bars.EditOlapConnectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditOlapConnectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
