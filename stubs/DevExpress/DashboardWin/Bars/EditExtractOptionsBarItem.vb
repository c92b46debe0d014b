' Plain stand-in for DevExpress.DashboardWin.Bars.EditExtractOptionsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditExtractOptionsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
