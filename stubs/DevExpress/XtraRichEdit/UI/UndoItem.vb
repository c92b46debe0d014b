' Plain stand-in for DevExpress.XtraRichEdit.UI.UndoItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class UndoItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
