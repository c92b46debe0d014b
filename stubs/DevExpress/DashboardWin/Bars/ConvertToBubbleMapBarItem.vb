' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToBubbleMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToBubbleMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
