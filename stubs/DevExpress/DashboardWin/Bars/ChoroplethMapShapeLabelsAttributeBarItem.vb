' Plain stand-in for DevExpress.DashboardWin.Bars.ChoroplethMapShapeLabelsAttributeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChoroplethMapShapeLabelsAttributeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
