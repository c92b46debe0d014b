' Plain stand-in for DevExpress.DashboardWin.Bars.PieTargetDimensionsSeriesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieTargetDimensionsSeriesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
