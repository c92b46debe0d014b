' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupLabelsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupLabelsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
