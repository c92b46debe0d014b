' Plain stand-in for DevExpress.DashboardWin.Bars.InsertTreemapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertTreemapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
