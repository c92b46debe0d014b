' Plain stand-in for DevExpress.DashboardWin.Bars.MapFullExtentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapFullExtentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
