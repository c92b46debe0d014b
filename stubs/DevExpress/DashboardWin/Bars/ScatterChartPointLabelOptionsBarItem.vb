' Plain stand-in for DevExpress.DashboardWin.Bars.ScatterChartPointLabelOptionsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ScatterChartPointLabelOptionsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
