' Plain stand-in for DevExpress.XtraEditors.DataNavigator: a WinForms Panel.
Namespace DevExpress.XtraEditors
    Public Class DataNavigator
        Inherits Panel
    End Class
End Namespace
