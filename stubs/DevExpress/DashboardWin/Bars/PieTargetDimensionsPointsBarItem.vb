' Plain stand-in for DevExpress.DashboardWin.Bars.PieTargetDimensionsPointsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieTargetDimensionsPointsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
