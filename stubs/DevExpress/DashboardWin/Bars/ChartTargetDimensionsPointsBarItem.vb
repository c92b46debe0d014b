' Plain stand-in for DevExpress.DashboardWin.Bars.ChartTargetDimensionsPointsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartTargetDimensionsPointsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
