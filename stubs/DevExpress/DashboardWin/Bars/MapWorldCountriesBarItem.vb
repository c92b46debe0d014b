' Plain stand-in for DevExpress.DashboardWin.Bars.MapWorldCountriesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapWorldCountriesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
