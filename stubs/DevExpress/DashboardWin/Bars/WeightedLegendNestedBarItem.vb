' Plain stand-in for DevExpress.DashboardWin.Bars.WeightedLegendNestedBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class WeightedLegendNestedBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
