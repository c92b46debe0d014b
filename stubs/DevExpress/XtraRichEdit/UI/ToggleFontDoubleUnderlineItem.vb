' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontDoubleUnderlineItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
