' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupTooltipsNoneBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupTooltipsNoneBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
