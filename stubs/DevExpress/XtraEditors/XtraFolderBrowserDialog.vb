' Plain stand-in for DevExpress.XtraEditors.XtraFolderBrowserDialog: a component handing on to a WinForms FolderBrowserDialog.
Namespace DevExpress.XtraEditors
    Public Class XtraFolderBrowserDialog
        Inherits Component
    End Class
End Namespace
