' Plain stand-in for DevExpress.DashboardWin.Bars.ComboBoxCheckedTypeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ComboBoxCheckedTypeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
