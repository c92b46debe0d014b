' Plain stand-in for DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontSubscriptItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
