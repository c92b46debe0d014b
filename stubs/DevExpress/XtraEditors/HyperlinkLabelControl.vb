' Plain stand-in for DevExpress.XtraEditors.HyperlinkLabelControl: a WinForms LinkLabel.
Namespace DevExpress.XtraEditors
    Public Class HyperlinkLabelControl
        Inherits LinkLabel
    End Class
End Namespace
