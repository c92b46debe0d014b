' Plain stand-in for DevExpress.DashboardWin.Bars.ClearDataSourceFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ClearDataSourceFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
