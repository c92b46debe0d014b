' Plain stand-in for DevExpress.XtraBars.BarEditItem: a BarItem shown as a tool strip editor of EditValue (a list for lookup and combo items, a date picker for date items, else a text box).
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object
        ' Set while a button is made to show EditValue, so that its own change is not taken for the user's.
        Private _showing As Boolean

        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer = 100

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                RefreshButtons()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                If Edit IsNot Nothing Then Edit.RaiseEditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Function NewButton() As ToolStripItem
            Dim button As ToolStripItem
            If TypeOf Edit Is RepositoryItemLookUpEditBase OrElse TypeOf Edit Is RepositoryItemComboBox Then
                Dim list As New ToolStripComboBox() With {.AutoSize = False, .Width = EditWidth}
                Edit.OwnerEdit = list.ComboBox
                If TypeOf Edit Is RepositoryItemComboBox Then
                    list.Items.AddRange(DirectCast(Edit, RepositoryItemComboBox).Items.ToArray())
                Else
                    list.DropDownStyle = ComboBoxStyle.DropDownList
                    DirectCast(Edit, RepositoryItemLookUpEditBase).Bind()
                    ' A list that is filled or moved shows EditValue again.
                    AddHandler list.SelectedIndexChanged,
                        Sub() If Not _showing AndAlso Not list.ComboBox.DroppedDown AndAlso Not list.Focused AndAlso Not Object.Equals(Chosen(list), _editValue) Then ShowOn(list)
                End If
                AddHandler list.ComboBox.SelectionChangeCommitted, Sub() EditValue = Chosen(list)
                button = list
            ElseIf TypeOf Edit Is RepositoryItemDateEdit Then
                Dim picker As New DateTimePicker() With {.Format = DateTimePickerFormat.Short, .Width = EditWidth}
                AddHandler picker.ValueChanged, Sub() If Not _showing Then EditValue = picker.Value.Date
                button = New ToolStripControlHost(picker)
            Else
                Dim box As New ToolStripTextBox() With {.Width = EditWidth}
                AddHandler box.Leave, Sub() Commit(box)
                AddHandler box.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then Commit(box)
                button = box
            End If
            button.ToolTipText = Caption
            Return button
        End Function

        Protected Overrides Sub ShowOn(button As ToolStripItem)
            _showing = True
            Try
                If TypeOf button Is ToolStripComboBox Then
                    Dim list = DirectCast(button, ToolStripComboBox)
                    If list.ComboBox.DataSource IsNot Nothing AndAlso list.ComboBox.ValueMember <> "" AndAlso _editValue IsNot Nothing Then
                        list.ComboBox.SelectedValue = _editValue
                    ElseIf list.DropDownStyle = ComboBoxStyle.DropDownList Then
                        list.SelectedIndex = If(_editValue Is Nothing, -1, list.Items.IndexOf(_editValue))
                    Else
                        list.Text = Convert.ToString(_editValue)
                    End If
                ElseIf TypeOf button Is ToolStripControlHost AndAlso TypeOf DirectCast(button, ToolStripControlHost).Control Is DateTimePicker Then
                    ' A DateTimePicker cannot be empty, so a null or non-date EditValue leaves the
                    ' last date shown, unlike a DevExpress date editor, which shows an empty box.
                    If TypeOf _editValue Is Date Then DirectCast(DirectCast(button, ToolStripControlHost).Control, DateTimePicker).Value = CDate(_editValue)
                Else
                    button.Text = Convert.ToString(_editValue)
                End If
            Finally
                _showing = False
            End Try
        End Sub

        ' The value of the list's chosen row, or the chosen item itself.
        Private Shared Function Chosen(list As ToolStripComboBox) As Object
            If list.SelectedIndex < 0 Then Return Nothing
            If list.ComboBox.ValueMember <> "" Then Return list.ComboBox.SelectedValue
            Return list.SelectedItem
        End Function

        ' Takes the typed text as the new value, in the type of the value it replaces.
        Private Sub Commit(box As ToolStripTextBox)
            If box.Text = Convert.ToString(_editValue) Then Return
            Dim value As Object = box.Text
            If _editValue IsNot Nothing AndAlso Not TypeOf _editValue Is String Then
                Try
                    value = Convert.ChangeType(box.Text, _editValue.GetType())
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    ShowOn(box)
                    Return
                End Try
            End If
            EditValue = value
        End Sub
    End Class
End Namespace
