' Plain stand-in for DevExpress.XtraRichEdit.UI.PasteSpecialItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PasteSpecialItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
