' Plain stand-in for DevExpress.DashboardWin.Bars.DashboardColorSchemeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardColorSchemeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
