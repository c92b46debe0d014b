' Plain stand-in for DevExpress.DashboardWin.Bars.EditExtractSourceQueryBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditExtractSourceQueryBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
