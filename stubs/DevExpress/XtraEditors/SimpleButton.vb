' Plain stand-in for DevExpress.XtraEditors.SimpleButton: a WinForms Button.
Namespace DevExpress.XtraEditors
    Public Class SimpleButton
        Inherits Button
    End Class
End Namespace
