' Plain stand-in for DevExpress.DashboardWin.Bars.PieStyleDonutBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieStyleDonutBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
