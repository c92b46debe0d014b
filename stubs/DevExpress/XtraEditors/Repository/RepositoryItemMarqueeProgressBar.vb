' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar: a RepositoryItem.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
    End Class
End Namespace
