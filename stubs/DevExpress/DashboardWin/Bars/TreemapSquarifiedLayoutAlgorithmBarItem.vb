' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapSquarifiedLayoutAlgorithmBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapSquarifiedLayoutAlgorithmBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
