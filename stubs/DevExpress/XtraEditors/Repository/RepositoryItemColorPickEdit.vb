' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemColorPickEdit: a RepositoryItemColorEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItemColorEdit
    End Class
End Namespace
