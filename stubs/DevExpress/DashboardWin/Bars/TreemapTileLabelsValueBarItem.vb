' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileLabelsValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileLabelsValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
