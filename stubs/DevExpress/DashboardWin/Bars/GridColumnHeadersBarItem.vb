' Plain stand-in for DevExpress.DashboardWin.Bars.GridColumnHeadersBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridColumnHeadersBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
