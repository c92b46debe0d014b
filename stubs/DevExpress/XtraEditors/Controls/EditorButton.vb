' Plain stand-in for DevExpress.XtraEditors.Controls.EditorButton: a plain class describing an editor's button.
Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
    End Class
End Namespace
