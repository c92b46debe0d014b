' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontUnderlineItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
