' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit: a RepositoryItemComboBox.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
    End Class
End Namespace
