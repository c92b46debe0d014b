' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
