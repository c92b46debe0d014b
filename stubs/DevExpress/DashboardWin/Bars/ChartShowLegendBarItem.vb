' Plain stand-in for DevExpress.DashboardWin.Bars.ChartShowLegendBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartShowLegendBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
