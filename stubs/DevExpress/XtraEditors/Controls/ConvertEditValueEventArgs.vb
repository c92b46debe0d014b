' Plain stand-in for DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs: EventArgs carrying a value an editor is about to take.
Namespace DevExpress.XtraEditors.Controls
    Public Class ConvertEditValueEventArgs
        Inherits EventArgs

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)
End Namespace
