' Plain stand-in for DevExpress.DashboardWin.Bars.GalleryMapLegendPositionItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GalleryMapLegendPositionItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
