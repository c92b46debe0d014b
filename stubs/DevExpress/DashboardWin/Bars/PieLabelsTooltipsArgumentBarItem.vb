' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsArgumentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
