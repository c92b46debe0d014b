' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfSetFitVisibleZoomModeCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
