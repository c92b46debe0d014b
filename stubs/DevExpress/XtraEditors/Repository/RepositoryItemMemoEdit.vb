' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit: a RepositoryItemTextEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class
End Namespace
