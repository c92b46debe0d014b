' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemImageEdit: a RepositoryItemButtonEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
