' Plain stand-in for DevExpress.DashboardWin.Bars.PieStylePieBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieStylePieBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
