' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem: a BarCheckItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfZoom150CheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
