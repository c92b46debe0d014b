' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemColorEdit: a RepositoryItemButtonEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
