' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfNextPageBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
