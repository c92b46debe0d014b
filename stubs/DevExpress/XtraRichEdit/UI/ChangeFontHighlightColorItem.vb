' Plain stand-in for DevExpress.XtraRichEdit.UI.ChangeFontHighlightColorItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontHighlightColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
