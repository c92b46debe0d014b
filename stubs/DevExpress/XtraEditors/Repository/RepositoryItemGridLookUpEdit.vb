' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit: a RepositoryItemLookUpEditBase.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
    End Class
End Namespace
