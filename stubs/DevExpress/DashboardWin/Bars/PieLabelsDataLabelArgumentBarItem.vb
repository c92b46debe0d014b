' Plain stand-in for DevExpress.DashboardWin.Bars.PieLabelsDataLabelArgumentBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieLabelsDataLabelArgumentBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
