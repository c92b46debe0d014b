' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontBoldItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontBoldItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
