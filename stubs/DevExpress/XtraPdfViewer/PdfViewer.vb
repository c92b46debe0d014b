' Plain stand-in for DevExpress.XtraPdfViewer.PdfViewer: a Panel that names the document it is given, PDF rendering is not rebuilt.
Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits Panel
    End Class
End Namespace
