' Plain stand-in for DevExpress.XtraEditors.BaseEdit: a WinForms Control holding an EditValue.
Namespace DevExpress.XtraEditors
    Public Class BaseEdit
        Inherits Control
    End Class
End Namespace
