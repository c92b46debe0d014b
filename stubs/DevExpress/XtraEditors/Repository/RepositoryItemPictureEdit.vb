' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit: a RepositoryItem holding a picture editor's settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property ShowZoomSubMenu As DevExpress.Utils.DefaultBoolean
    End Class
End Namespace
