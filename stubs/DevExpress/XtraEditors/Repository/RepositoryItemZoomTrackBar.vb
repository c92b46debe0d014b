' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar: a RepositoryItem.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
    End Class
End Namespace
