' Plain stand-in for DevExpress.DashboardWin.Bars.EditDataSourceFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditDataSourceFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
