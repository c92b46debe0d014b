' Plain stand-in for DevExpress.DashboardWin.Bars.GeoPointMapClusterizationBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GeoPointMapClusterizationBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
