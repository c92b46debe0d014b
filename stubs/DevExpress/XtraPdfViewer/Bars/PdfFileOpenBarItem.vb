' Plain stand-in for DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraPdfViewer.Bars
    Public Class PdfFileOpenBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
