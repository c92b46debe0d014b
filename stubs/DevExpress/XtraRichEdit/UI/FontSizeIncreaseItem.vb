' Plain stand-in for DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FontSizeIncreaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
