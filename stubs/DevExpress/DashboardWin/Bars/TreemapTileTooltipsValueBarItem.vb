' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileTooltipsValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileTooltipsValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
