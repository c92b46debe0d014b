' Plain stand-in for DevExpress.DashboardWin.Bars.ContentArrangeInRowsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ContentArrangeInRowsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
