' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToGeoPointMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToGeoPointMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
