' Plain stand-in for DevExpress.XtraRichEdit.UI.ChangeTextCaseItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTextCaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
