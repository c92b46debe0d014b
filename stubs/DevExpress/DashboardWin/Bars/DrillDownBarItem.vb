' Plain stand-in for DevExpress.DashboardWin.Bars.DrillDownBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DrillDownBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
