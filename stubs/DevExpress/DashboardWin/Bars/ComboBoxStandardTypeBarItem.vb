' Plain stand-in for DevExpress.DashboardWin.Bars.ComboBoxStandardTypeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ComboBoxStandardTypeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
