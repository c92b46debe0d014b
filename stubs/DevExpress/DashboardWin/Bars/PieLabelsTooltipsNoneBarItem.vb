' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsTooltipsNoneBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsTooltipsNoneBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
