' Plain stand-in for DevExpress.DashboardWin.Bars.EditSqlConnectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditSqlConnectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
