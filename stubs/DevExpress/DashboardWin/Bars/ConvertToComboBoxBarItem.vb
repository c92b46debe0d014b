' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToComboBoxBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToComboBoxBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
