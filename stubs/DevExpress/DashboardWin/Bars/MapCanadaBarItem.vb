' Plain stand-in for DevExpress.DashboardWin.Bars.MapCanadaBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapCanadaBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
