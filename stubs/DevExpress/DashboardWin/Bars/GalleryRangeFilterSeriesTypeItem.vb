' Plain stand-in for DevExpress.DashboardWin.Bars.GalleryRangeFilterSeriesTypeItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GalleryRangeFilterSeriesTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
