' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfZoom200CheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
