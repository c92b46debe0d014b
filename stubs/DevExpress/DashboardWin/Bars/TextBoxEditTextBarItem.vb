' Plain stand-in for DevExpress.DashboardWin.Bars.TextBoxEditTextBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TextBoxEditTextBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
