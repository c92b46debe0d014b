' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileTooltipsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileTooltipsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
