' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileLabelsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileLabelsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
