' Plain stand-in for DevExpress.DashboardWin.Bars.PieTargetDimensionsArgumentsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieTargetDimensionsArgumentsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
