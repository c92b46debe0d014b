' Plain stand-in for DevExpress.XtraRichEdit.UI.ChangeFontSizeItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontSizeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
