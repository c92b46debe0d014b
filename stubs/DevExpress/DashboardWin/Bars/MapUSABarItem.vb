' Plain stand-in for DevExpress.DashboardWin.Bars.MapUSABarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapUSABarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
