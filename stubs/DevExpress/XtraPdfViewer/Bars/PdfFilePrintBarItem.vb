' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfFilePrintBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
