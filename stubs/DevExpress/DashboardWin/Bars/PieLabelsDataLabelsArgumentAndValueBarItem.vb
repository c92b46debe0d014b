' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentAndValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsArgumentAndValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
