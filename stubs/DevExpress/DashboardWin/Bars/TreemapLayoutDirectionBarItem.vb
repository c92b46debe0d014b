' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapLayoutDirectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapLayoutDirectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
