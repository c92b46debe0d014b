' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfBarController: a Component with no behaviour.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfBarController
        Inherits Component
    End Class
End Namespace
