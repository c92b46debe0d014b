' Plain stand-in for DevExpress.XtraEditors.ButtonEdit: a TextEdit (TextBox) showing its Properties.Buttons as small buttons.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit()
        End Function

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Properties.Buttons.Count = 0 Then Properties.Buttons.Add(New EditorButton())
            For Each b In Properties.Buttons
                If Not b.Visible Then Continue For
                Dim pressed = b
                Dim shown As New Button With {.Text = If(b.Caption <> "", b.Caption, "..."), .Dock = DockStyle.Right, .Width = 22, .Enabled = b.Enabled, .Cursor = Cursors.Default}
                AddHandler shown.Click, Sub() PerformClick(pressed)
                Controls.Add(shown)
            Next
        End Sub

        ' Raises ButtonPressed and ButtonClick for the given button, on the editor and on its Properties.
        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            ' ButtonPressed is raised here just before ButtonClick on the same click, unlike
            ' DevExpress, which raises it when the button goes down.
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, button)
        End Sub
    End Class
End Namespace
