' Plain stand-in for DevExpress.XtraEditors.LookUpEditBase: a drop-down WinForms ComboBox bound to Properties.DataSource/DisplayMember/ValueMember, whose EditValue is the chosen row's ValueMember.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class LookUpEditBase
        Inherits ComboBox

        Private _properties As RepositoryItemLookUpEditBase
        Private _editValue As Object
        Private _applying As Boolean
        Private _shownList As IBindingList

        Public Event EditValueChanged As EventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Sub New()
            ' Typing only jumps by first letter, as a WinForms DropDownList does, where
            ' DevExpress's LookUpEdit searches the typed text.
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                If _properties Is Nothing Then
                    _properties = CreateProperties()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        Protected Overridable Function CreateProperties() As RepositoryItemLookUpEditBase
            Return New RepositoryItemLookUpEditBase()
        End Function

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim changed = Not Object.Equals(value, _editValue)
                _editValue = value
                ShowValue()
                If changed Then OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        ' Selects the row that holds EditValue, or none.
        Private Sub ShowValue()
            _applying = True
            Try
                If _editValue Is Nothing OrElse IsDBNull(_editValue) OrElse DataSource Is Nothing Then
                    SelectedIndex = -1
                ElseIf ValueMember <> "" Then
                    SelectedValue = _editValue
                Else
                    SelectedIndex = Items.IndexOf(_editValue)
                End If
            Catch ex As ArgumentException
                SelectedIndex = -1
            Finally
                _applying = False
            End Try
        End Sub

        Private Function ChosenValue() As Object
            If SelectedIndex < 0 Then Return Nothing
            If ValueMember <> "" Then Return SelectedValue
            Return SelectedItem
        End Function

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            Properties.RaiseEditValueChanged(Me, e)
        End Sub

        ' Only the user's choice changes EditValue; a list that is filled or moved shows EditValue again.
        Protected Overrides Sub OnSelectionChangeCommitted(e As EventArgs)
            MyBase.OnSelectionChangeCommitted(e)
            Dim chosen = ChosenValue()
            If Object.Equals(chosen, _editValue) Then Return
            _editValue = chosen
            OnEditValueChanged(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _applying AndAlso Not Object.Equals(ChosenValue(), _editValue) AndAlso Not DroppedDown AndAlso Not Focused Then ShowValue()
        End Sub

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            If _shownList IsNot Nothing Then RemoveHandler _shownList.ListChanged, AddressOf OnListChanged
            _shownList = TryCast(DataSource, IBindingList)
            If _shownList IsNot Nothing Then AddHandler _shownList.ListChanged, AddressOf OnListChanged
            ShowValue()
        End Sub

        ' Rows that arrive later show EditValue once the list has taken them.
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf ShowValue)) Else ShowValue()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            ShowValue()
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

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Properties.RaiseKeyPress(Me, e)
        End Sub
    End Class
End Namespace
