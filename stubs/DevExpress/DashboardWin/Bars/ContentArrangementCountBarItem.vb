' Plain stand-in for DevExpress.DashboardWin.Bars.ContentArrangementCountBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ContentArrangementCountBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
