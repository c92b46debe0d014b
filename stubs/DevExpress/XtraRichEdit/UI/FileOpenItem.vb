' Plain stand-in for DevExpress.XtraRichEdit.UI.FileOpenItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileOpenItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
