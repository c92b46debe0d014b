' Plain stand-in for DevExpress.XtraEditors.CheckedListBoxControl: a WinForms CheckedListBox.
Namespace DevExpress.XtraEditors
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
    End Class
End Namespace
