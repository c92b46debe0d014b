' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemTextEdit: a RepositoryItem holding a text box's settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _passwordChar As Char
        Private _useSystemPasswordChar As Boolean

        ' The edit mask is kept, not enforced.
        Public Property EditMask As String = ""

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                If TypeOf OwnerEdit Is TextBox Then DirectCast(OwnerEdit, TextBox).PasswordChar = value
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value
                If TypeOf OwnerEdit Is TextBox Then DirectCast(OwnerEdit, TextBox).UseSystemPasswordChar = value
            End Set
        End Property
    End Class
End Namespace
