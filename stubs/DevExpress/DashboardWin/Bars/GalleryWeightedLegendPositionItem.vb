' Plain stand-in for DevExpress.DashboardWin.Bars.GalleryWeightedLegendPositionItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GalleryWeightedLegendPositionItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
