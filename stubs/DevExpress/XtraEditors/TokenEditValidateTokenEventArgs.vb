' Plain stand-in for DevExpress.XtraEditors.TokenEditValidateTokenEventArgs: EventArgs asking whether a typed token is valid.
Namespace DevExpress.XtraEditors
    Public Class TokenEditValidateTokenEventArgs
        Inherits EventArgs

        Public Sub New(description As String)
            Me.Description = description
        End Sub

        Public ReadOnly Property Description As String
        Public Property IsValid As Boolean
    End Class

    Public Delegate Sub TokenEditValidateTokenEventHandler(sender As Object, e As TokenEditValidateTokenEventArgs)
End Namespace
