' Plain stand-in for DevExpress.XtraEditors.Controls.ButtonPressedEventArgs: EventArgs naming the pressed EditorButton.
Namespace DevExpress.XtraEditors.Controls
    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
End Namespace
