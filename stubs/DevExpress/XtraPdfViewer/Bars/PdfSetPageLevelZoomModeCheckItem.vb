' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfSetPageLevelZoomModeCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
