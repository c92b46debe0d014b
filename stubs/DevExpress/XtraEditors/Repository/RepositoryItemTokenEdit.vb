' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemTokenEdit: a RepositoryItem holding a token editor's settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTokenEdit
        Inherits RepositoryItem

        Public Event ValidateToken As TokenEditValidateTokenEventHandler
    End Class
End Namespace
