' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupTooltipsArgumentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupTooltipsArgumentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
