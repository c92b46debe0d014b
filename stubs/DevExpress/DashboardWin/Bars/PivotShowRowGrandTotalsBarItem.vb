' Plain stand-in for DevExpress.DashboardWin.Bars.PivotShowRowGrandTotalsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotShowRowGrandTotalsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
