' Plain stand-in for DevExpress.XtraEditors.TextEdit: a WinForms TextBox whose EditValue is its text.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class TextEdit
        Inherits TextBox

        Private _properties As RepositoryItemTextEdit
        Private _editValue As Object

        Public Event EditValueChanged As EventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                If _properties Is Nothing Then
                    _properties = CreateProperties()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function

        ' The value last given keeps its type while the text still shows it; otherwise the text.
        Public Property EditValue As Object
            Get
                If _editValue IsNot Nothing AndAlso Convert.ToString(_editValue) = Text Then Return _editValue
                ' A Nothing given to the setter reads back as an empty string here, unlike
                ' DevExpress, where EditValue stays null.
                Return Text
            End Get
            Set(value As Object)
                _editValue = value
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            Properties.RaiseEditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Properties.RaiseKeyDown(Me, e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Properties.RaiseKeyPress(Me, e)
        End Sub
    End Class
End Namespace
