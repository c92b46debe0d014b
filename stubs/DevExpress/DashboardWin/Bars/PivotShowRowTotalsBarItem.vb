' Plain stand-in for DevExpress.DashboardWin.Bars.PivotShowRowTotalsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotShowRowTotalsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
