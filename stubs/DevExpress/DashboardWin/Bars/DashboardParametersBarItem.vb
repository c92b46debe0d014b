' Plain stand-in for DevExpress.DashboardWin.Bars.DashboardParametersBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardParametersBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
