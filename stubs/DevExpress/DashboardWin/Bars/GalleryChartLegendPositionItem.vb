' Plain stand-in for DevExpress.DashboardWin.Bars.GalleryChartLegendPositionItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GalleryChartLegendPositionItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
