' Plain stand-in for DevExpress.DashboardWin.Bars.TextBoxInsertFieldBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TextBoxInsertFieldBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
