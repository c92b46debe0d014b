' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileLabelsArgumentAndValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileLabelsArgumentAndValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
