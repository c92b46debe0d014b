' Plain stand-in for DevExpress.XtraEditors.XtraForm: a WinForms Form.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class
End Namespace
