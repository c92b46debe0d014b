' Plain stand-in for DevExpress.DashboardWin.Bars.ListBoxRadioTypeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ListBoxRadioTypeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
