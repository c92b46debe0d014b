' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupLabelsValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupLabelsValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
