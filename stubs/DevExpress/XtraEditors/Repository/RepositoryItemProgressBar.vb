' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemProgressBar: a RepositoryItem.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class
End Namespace
