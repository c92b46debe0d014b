' Plain stand-in for DevExpress.DashboardWin.Bars.DashboardTitleBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardTitleBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
