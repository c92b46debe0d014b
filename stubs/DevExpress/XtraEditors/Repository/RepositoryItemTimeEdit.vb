' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit: a RepositoryItemButtonEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
