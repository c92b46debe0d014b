' Plain stand-in for DevExpress.DashboardWin.Bars.ContentArrangeInColumnsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ContentArrangeInColumnsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
