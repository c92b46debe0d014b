' Plain stand-in for DevExpress.DashboardWin.Bars.GridBandedRowsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridBandedRowsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
