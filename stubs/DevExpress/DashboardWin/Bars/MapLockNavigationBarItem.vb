' Plain stand-in for DevExpress.DashboardWin.Bars.MapLockNavigationBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapLockNavigationBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
