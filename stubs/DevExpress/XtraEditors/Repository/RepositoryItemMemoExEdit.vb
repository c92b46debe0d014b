' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit: a RepositoryItemButtonEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
