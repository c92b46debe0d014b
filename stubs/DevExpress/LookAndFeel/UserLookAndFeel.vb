' Plain stand-in for DevExpress.LookAndFeel.UserLookAndFeel: a plain class (no skins here).
Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()

        Public Property UseDefaultLookAndFeel As Boolean = True

        ' No skins here: the name is not used.
        Public Sub SetSkinStyle(skinName As String)
        End Sub
    End Class
End Namespace
