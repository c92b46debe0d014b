' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
