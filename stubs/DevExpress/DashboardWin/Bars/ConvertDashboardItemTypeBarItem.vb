' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertDashboardItemTypeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertDashboardItemTypeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
