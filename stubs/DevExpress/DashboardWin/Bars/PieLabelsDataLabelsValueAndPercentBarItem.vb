' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsValueAndPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsValueAndPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
