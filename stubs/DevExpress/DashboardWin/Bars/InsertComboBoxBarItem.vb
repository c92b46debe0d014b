' Plain stand-in for DevExpress.DashboardWin.Bars.InsertComboBoxBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertComboBoxBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
