Namespace Singletons
Public NotInheritable Class AuthorizationResponse

    Public NotInheritable Class AuthorizationResult
        Public Property IDDocumento As Integer = 0
        Public Property IsAutorizado As Boolean = False
        Public Property ErrorMsg As String = ""
        Public Property NumeroAutorizacion As Integer = 0
    End Class

End Class

End Namespace
