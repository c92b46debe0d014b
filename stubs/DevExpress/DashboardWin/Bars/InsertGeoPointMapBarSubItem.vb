' Plain stand-in for DevExpress.DashboardWin.Bars.InsertGeoPointMapBarSubItem: a BarSubItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertGeoPointMapBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
