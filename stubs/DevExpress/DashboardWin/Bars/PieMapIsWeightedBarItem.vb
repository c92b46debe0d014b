' Plain stand-in for DevExpress.DashboardWin.Bars.PieMapIsWeightedBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieMapIsWeightedBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
