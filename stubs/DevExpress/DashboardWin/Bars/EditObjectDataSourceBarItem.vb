' Plain stand-in for DevExpress.DashboardWin.Bars.EditObjectDataSourceBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditObjectDataSourceBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
