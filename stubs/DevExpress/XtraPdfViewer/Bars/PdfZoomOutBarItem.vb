' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfZoomOutBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
