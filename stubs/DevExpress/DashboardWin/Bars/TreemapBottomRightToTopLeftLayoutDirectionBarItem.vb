' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapBottomRightToTopLeftLayoutDirectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapBottomRightToTopLeftLayoutDirectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
