' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupLabelsArgumentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupLabelsArgumentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
