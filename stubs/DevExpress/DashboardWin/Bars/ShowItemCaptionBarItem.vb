' Plain stand-in for DevExpress.DashboardWin.Bars.ShowItemCaptionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ShowItemCaptionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
