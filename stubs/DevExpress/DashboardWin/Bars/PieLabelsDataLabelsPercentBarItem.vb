' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
