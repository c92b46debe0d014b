' Plain stand-in for DevExpress.XtraRichEdit.UI.ChangeFontNameItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontNameItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
