' Plain stand-in for DevExpress.DashboardWin.Bars.InsertTextBoxBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertTextBoxBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
