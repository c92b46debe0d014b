' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit: a RepositoryItemButtonEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
