' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
