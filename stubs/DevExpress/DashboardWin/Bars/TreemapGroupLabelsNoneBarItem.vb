' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupLabelsNoneBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupLabelsNoneBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
