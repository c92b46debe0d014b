' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfZoom50CheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
