' Plain stand-in for DevExpress.DashboardWin.Bars.PivotShowColumnGrandTotalsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotShowColumnGrandTotalsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
