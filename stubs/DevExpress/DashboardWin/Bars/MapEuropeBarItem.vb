' Plain stand-in for DevExpress.DashboardWin.Bars.MapEuropeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapEuropeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
