' Plain stand-in for DevExpress.DashboardWin.Bars.DashboardSkinsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardSkinsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
