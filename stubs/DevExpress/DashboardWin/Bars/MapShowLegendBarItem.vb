' Plain stand-in for DevExpress.DashboardWin.Bars.MapShowLegendBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapShowLegendBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
