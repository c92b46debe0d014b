' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupTooltipsValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupTooltipsValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
