' Plain stand-in for DevExpress.DashboardWin.Bars.InsertChoroplethMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertChoroplethMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
