' Plain stand-in for DevExpress.DashboardWin.Bars.ChartTargetDimensionsSeriesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartTargetDimensionsSeriesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
