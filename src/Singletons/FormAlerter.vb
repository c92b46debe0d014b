Namespace Singletons
Partial Public NotInheritable Class FormAlerter

    ''' <summary>
    ''' Shows an alert over the owner form. With autoClose, clicking or closing the alert closes the
    ''' owner too (AutoCloseOwnerForm).
    ''' </summary>
    Public Sub ShowAlert(ByVal texto As String, ByVal titulo As String, ByVal autoClose As Boolean, ByVal imagen As Image, ByVal owner As Form)
        OwnerForm = owner
        AutoCloseOwnerForm = autoClose
        AltertaControl.Show(owner, titulo, texto, imagen)
    End Sub

End Class
End Namespace
