' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapTopLeftToBottomRightLayoutDirectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapTopLeftToBottomRightLayoutDirectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
