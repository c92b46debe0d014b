' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase: a RepositoryItemButtonEdit binding DataSource/DisplayMember/ValueMember.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemButtonEdit

        Private _dataSource As Object
        Private _shownSource As BindingSource
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                ' The editor lists the rows through its own BindingSource, so choosing one moves no other control's current row.
                _shownSource = If(value Is Nothing, Nothing, New BindingSource(value, ""))
                Bind()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                Bind()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                Bind()
            End Set
        End Property

        ' Hands the binding on to the owning ComboBox, if any.
        Friend Sub Bind()
            Dim box = TryCast(OwnerEdit, ComboBox)
            If box Is Nothing Then Return
            box.DisplayMember = _displayMember
            box.ValueMember = _valueMember
            If box.DataSource IsNot _shownSource Then box.DataSource = _shownSource
        End Sub
    End Class
End Namespace
