' Plain stand-in for DevExpress.DashboardWin.Bars.WeightedLegendLinearBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class WeightedLegendLinearBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
