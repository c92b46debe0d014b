' Plain stand-in for DevExpress.XtraRichEdit.UI.PasteItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PasteItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
