' Plain stand-in for DevExpress.DashboardWin.Bars.FilterElementShowAllValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class FilterElementShowAllValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
