' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfZoom75CheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
