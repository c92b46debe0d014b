' Plain stand-in for DevExpress.XtraRichEdit.UI.RedoItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class RedoItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
