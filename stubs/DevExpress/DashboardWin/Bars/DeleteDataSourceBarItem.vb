' Plain stand-in for DevExpress.DashboardWin.Bars.DeleteDataSourceBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DeleteDataSourceBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
