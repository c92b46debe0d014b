' Plain stand-in for DevExpress.DashboardWin.Bars.WeightedLegendNoneBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class WeightedLegendNoneBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
