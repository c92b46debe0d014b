' Plain stand-in for DevExpress.XtraPdfViewer.PdfViewer: an empty Panel, PDF rendering is not rebuilt.
Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits Panel
    End Class
End Namespace
