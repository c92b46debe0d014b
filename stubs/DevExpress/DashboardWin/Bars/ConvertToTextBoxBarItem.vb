' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToTextBoxBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToTextBoxBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
