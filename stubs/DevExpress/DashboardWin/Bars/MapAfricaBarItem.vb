' Plain stand-in for DevExpress.DashboardWin.Bars.MapAfricaBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapAfricaBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
