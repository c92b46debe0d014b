' Plain stand-in for DevExpress.DashboardWin.Bars.SetCurrencyCultureBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class SetCurrencyCultureBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
