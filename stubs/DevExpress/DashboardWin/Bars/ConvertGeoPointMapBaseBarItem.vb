' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertGeoPointMapBaseBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertGeoPointMapBaseBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
