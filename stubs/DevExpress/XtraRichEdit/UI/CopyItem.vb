' Plain stand-in for DevExpress.XtraRichEdit.UI.CopyItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CopyItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
