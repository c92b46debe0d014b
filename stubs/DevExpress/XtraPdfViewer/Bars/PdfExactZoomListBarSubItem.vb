' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem: a BarSubItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfExactZoomListBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
