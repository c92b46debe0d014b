' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit: a RepositoryItem holding a check box's caption.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If OwnerEdit IsNot Nothing Then OwnerEdit.Text = value
            End Set
        End Property
    End Class
End Namespace
