' Plain stand-in for DevExpress.DashboardWin.Bars.MapAsiaBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapAsiaBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
