' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontSuperscriptItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
