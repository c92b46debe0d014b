' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupTooltipsArgumentAndValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupTooltipsArgumentAndValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
