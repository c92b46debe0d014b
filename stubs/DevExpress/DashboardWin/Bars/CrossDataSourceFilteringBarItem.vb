' Plain stand-in for DevExpress.DashboardWin.Bars.CrossDataSourceFilteringBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class CrossDataSourceFilteringBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
