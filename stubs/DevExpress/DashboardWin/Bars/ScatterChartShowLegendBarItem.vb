' Plain stand-in for DevExpress.DashboardWin.Bars.ScatterChartShowLegendBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ScatterChartShowLegendBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
