' Plain stand-in for DevExpress.XtraEditors.RadioGroup: a WinForms Panel showing Properties.Items as RadioButtons; EditValue is the chosen item's Value.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class RadioGroup
        Inherits Panel

        Private ReadOnly _properties As New RepositoryItemRadioGroup()
        Private _selectedIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Sub New()
            _properties.OwnerEdit = Me
            _properties.Items.Changed = AddressOf ShowItems
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _properties.Items.Count OrElse value = _selectedIndex Then Return
                _selectedIndex = value
                For i = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = (i = value)
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _properties.RaiseEditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                ' A value that matches no item reads back as Nothing, where DevExpress's
                ' RadioGroup keeps it as EditValue with SelectedIndex -1.
                Return If(_selectedIndex < 0, Nothing, _properties.Items(_selectedIndex).Value)
            End Get
            Set(value As Object)
                Dim index = -1
                For i = 0 To _properties.Items.Count - 1
                    If Object.Equals(_properties.Items(i).Value, value) Then index = i
                Next
                SelectedIndex = index
            End Set
        End Property

        ' One RadioButton per item, top to bottom.
        Private Sub ShowItems()
            Controls.Clear()
            For i = 0 To _properties.Items.Count - 1
                Dim index = i
                Dim shown As New RadioButton With {.Text = _properties.Items(i).Description, .AutoSize = True, .Location = New Point(4, 4 + 22 * i), .Checked = (i = _selectedIndex)}
                AddHandler shown.CheckedChanged, Sub() If shown.Checked Then SelectedIndex = index
                Controls.Add(shown)
            Next
        End Sub
    End Class
End Namespace
