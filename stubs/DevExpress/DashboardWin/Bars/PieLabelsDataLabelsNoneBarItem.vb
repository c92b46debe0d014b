' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsNoneBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsNoneBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
