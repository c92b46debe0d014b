' Plain stand-in for DevExpress.XtraRichEdit.UI.ChangeFontColorItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
