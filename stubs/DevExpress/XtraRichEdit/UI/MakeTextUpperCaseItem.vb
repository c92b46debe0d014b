' Plain stand-in for DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem: a BarButtonItem with no command of its own.
Namespace DevExpress.XtraRichEdit.UI
    Public Class MakeTextUpperCaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
