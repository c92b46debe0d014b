' Plain stand-in for DevExpress.DashboardWin.Bars.MapShapeTitleAttributeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapShapeTitleAttributeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
