' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit: a RepositoryItemTextEdit with Buttons and their events.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _dropDownRows As Integer = 7

        Public ReadOnly Property Buttons As New EditorButtonCollection()

        ' Rows a drop-down list shows, for the editors that have one.
        Public Property DropDownRows As Integer
            Get
                Return _dropDownRows
            End Get
            Set(value As Integer)
                _dropDownRows = value
                If TypeOf OwnerEdit Is ComboBox Then DirectCast(OwnerEdit, ComboBox).MaxDropDownItems = Math.Max(1, value)
            End Set
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        ' Raises ButtonPressed, then ButtonClick, as a press of the given button does.
        Friend Sub RaiseButtonClick(sender As Object, button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class
End Namespace
