' Plain stand-in for DevExpress.XtraBars.BarEditItem: a BarItem shown as a tool strip text box that edits EditValue.
Namespace DevExpress.XtraBars
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer = 100

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                RefreshText()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                If Edit IsNot Nothing Then Edit.RaiseEditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Function ButtonText() As String
            Return Convert.ToString(_editValue)
        End Function

        Protected Overrides Function NewButton() As ToolStripItem
            Dim box As New ToolStripTextBox() With {.ToolTipText = Caption, .Width = EditWidth}
            AddHandler box.Leave, Sub() Commit(box)
            AddHandler box.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then Commit(box)
            Return box
        End Function

        ' Takes the typed text as the new value, in the type of the value it replaces.
        Private Sub Commit(box As ToolStripTextBox)
            If box.Text = ButtonText() Then Return
            Dim value As Object = box.Text
            If _editValue IsNot Nothing AndAlso Not TypeOf _editValue Is String Then
                Try
                    value = Convert.ChangeType(box.Text, _editValue.GetType())
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    box.Text = ButtonText()
                    Return
                End Try
            End If
            EditValue = value
        End Sub
    End Class
End Namespace
