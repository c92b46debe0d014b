' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit: a RepositoryItem.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem
    End Class
End Namespace
