' Plain stand-in for DevExpress.DashboardWin.Bars.GalleryScatterChartLegendPositionItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GalleryScatterChartLegendPositionItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
