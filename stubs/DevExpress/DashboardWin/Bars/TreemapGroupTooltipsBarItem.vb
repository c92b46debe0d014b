' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupTooltipsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupTooltipsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
