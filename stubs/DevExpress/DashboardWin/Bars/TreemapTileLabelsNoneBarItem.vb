' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTileLabelsNoneBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTileLabelsNoneBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
