' Plain stand-in for DevExpress.DashboardWin.Bars.PieTooltipsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieTooltipsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
