' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToCardBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToCardBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
