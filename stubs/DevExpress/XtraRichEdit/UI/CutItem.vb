' Plain stand-in for DevExpress.XtraRichEdit.UI.CutItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
