' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileLabelsArgumentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileLabelsArgumentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
