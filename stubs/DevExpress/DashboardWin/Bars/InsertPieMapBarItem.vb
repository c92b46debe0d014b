' Plain stand-in for DevExpress.DashboardWin.Bars.InsertPieMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertPieMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
