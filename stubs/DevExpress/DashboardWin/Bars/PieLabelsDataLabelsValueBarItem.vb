' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsValueBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsValueBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
