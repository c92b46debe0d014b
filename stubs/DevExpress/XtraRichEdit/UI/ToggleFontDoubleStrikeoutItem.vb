' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontDoubleStrikeoutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
