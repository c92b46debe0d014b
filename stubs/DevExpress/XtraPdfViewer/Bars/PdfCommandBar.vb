' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfCommandBar: a Bar.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfCommandBar
        Inherits DevExpress.XtraBars.Bar
    End Class
End Namespace
