' Plain stand-in for DevExpress.DashboardWin.Bars.GridWordWrapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridWordWrapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
