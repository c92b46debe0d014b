' Plain stand-in for DevExpress.DashboardWin.Bars.ChangeWeightedLegendTypeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChangeWeightedLegendTypeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
