' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentAndPercentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsArgumentAndPercentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
