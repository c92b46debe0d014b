' Plain stand-in for DevExpress.DashboardWin.Bars.GalleryChartSeriesTypeItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GalleryChartSeriesTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
