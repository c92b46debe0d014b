' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit: a RepositoryItemGridLookUpEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEdit
    End Class
End Namespace
