' Plain stand-in for DevExpress.DashboardWin.Bars.ContentAutoArrangeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ContentAutoArrangeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
