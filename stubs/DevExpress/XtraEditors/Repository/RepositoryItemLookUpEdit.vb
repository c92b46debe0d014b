' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit: a RepositoryItemLookUpEditBase.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
    End Class
End Namespace
