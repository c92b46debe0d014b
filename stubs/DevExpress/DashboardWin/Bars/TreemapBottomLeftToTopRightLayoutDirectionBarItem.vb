' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapBottomLeftToTopRightLayoutDirectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapBottomLeftToTopRightLayoutDirectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
