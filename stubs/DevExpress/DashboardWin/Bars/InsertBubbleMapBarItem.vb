' Plain stand-in for DevExpress.DashboardWin.Bars.InsertBubbleMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertBubbleMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
