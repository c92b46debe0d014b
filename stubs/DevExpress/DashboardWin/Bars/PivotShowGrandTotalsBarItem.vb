' Plain stand-in for DevExpress.DashboardWin.Bars.PivotShowGrandTotalsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotShowGrandTotalsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
