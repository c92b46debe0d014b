' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfPreviousPageBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
