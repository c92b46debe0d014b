' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfZoomInBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
