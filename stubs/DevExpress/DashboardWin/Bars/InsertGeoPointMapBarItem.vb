' Plain stand-in for DevExpress.DashboardWin.Bars.InsertGeoPointMapBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertGeoPointMapBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
