' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToGaugeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToGaugeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
