' Plain stand-in for DevExpress.DashboardWin.Bars.NewDataSourceBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class NewDataSourceBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
