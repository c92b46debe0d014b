' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentAndPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsArgumentAndPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
