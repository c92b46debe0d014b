' Plain stand-in for DevExpress.DashboardWin.Bars.EditExtractSourceBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditExtractSourceBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
