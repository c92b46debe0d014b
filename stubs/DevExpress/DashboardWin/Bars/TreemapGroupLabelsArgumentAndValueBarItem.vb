' Plain stand-in for DevExpress.DashboardWin.Bars.TreemapGroupLabelsArgumentAndValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreemapGroupLabelsArgumentAndValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
