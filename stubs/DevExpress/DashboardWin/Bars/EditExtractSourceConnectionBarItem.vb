' Plain stand-in for DevExpress.DashboardWin.Bars.EditExtractSourceConnectionBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditExtractSourceConnectionBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
