' Plain stand-in for DevExpress.XtraEditors.ComboBoxEdit: a WinForms ComboBox listing Properties.Items, whose EditValue is the chosen item or the typed text.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private _properties As RepositoryItemComboBox
        Private _editValue As Object

        Public Event EditValueChanged As EventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                If _properties Is Nothing Then
                    _properties = New RepositoryItemComboBox()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                If _editValue IsNot Nothing AndAlso Convert.ToString(_editValue) = Text Then Return _editValue
                ' Falls back to Text, so a value set to Nothing reads back as an empty string,
                ' where DevExpress's ComboBoxEdit gives back Nothing.
                Return Text
            End Get
            Set(value As Object)
                _editValue = value
                Dim index = If(value Is Nothing, -1, Items.IndexOf(value))
                SelectedIndex = index
                If index < 0 Then Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            Properties.RaiseEditValueChanged(Me, e)
        End Sub

        ' The drop-down button: ButtonPressed and ButtonClick name the Combo button.
        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            Dim args As New ButtonPressedEventArgs(New EditorButton(ButtonPredefines.Combo))
            RaiseEvent ButtonPressed(Me, args)
            RaiseEvent ButtonClick(Me, args)
            Properties.RaiseButtonClick(Me, args.Button)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Properties.RaiseKeyDown(Me, e)
        End Sub
    End Class
End Namespace
