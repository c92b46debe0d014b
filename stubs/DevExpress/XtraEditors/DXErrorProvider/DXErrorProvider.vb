' Plain stand-in for DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider: a WinForms ErrorProvider.
Namespace DevExpress.XtraEditors.DXErrorProvider
    Public Class DXErrorProvider
        Inherits ErrorProvider
    End Class
End Namespace
