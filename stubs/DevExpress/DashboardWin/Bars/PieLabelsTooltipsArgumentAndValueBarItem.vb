' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentAndValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsArgumentAndValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
