' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentValueAndPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsArgumentValueAndPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
