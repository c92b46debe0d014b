' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTopRightToBottomLeftLayoutDirectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTopRightToBottomLeftLayoutDirectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
