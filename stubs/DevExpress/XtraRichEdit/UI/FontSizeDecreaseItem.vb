' Plain stand-in for DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FontSizeDecreaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
