' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontStrikeoutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
