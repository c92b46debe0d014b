' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentValueAndPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsArgumentValueAndPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
