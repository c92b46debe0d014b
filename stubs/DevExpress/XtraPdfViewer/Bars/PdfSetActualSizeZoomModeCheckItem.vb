' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfSetActualSizeZoomModeCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
