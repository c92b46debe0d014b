' Plain stand-in for DevExpress.XtraEditors.GroupControl: a WinForms GroupBox.
Namespace DevExpress.XtraEditors
    Public Class GroupControl
        Inherits GroupBox
    End Class
End Namespace
