' Plain stand-in for DevExpress.DashboardWin.Bars.ChartTargetDimensionsArgumentsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartTargetDimensionsArgumentsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
