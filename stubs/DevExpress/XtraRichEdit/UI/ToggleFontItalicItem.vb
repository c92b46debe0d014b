' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontItalicItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontItalicItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
