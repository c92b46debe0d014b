' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapStripedLayoutAlgorithmBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapStripedLayoutAlgorithmBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
