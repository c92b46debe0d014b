' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfSetFitWidthZoomModeCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
