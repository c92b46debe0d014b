' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapSliceAndDiceLayoutAlgorithmBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapSliceAndDiceLayoutAlgorithmBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
