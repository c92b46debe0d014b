' Plain stand-in for DevExpress.DashboardWin.Bars.ListBoxCheckedTypeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ListBoxCheckedTypeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
