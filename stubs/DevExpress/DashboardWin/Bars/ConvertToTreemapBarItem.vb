' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToTreemapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToTreemapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
