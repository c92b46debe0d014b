' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToChoroplethMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToChoroplethMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
