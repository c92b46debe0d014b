' Carries one integer setting whose starting value is read from PrimaryResource.GetConstant at
' construction and can then be reassigned without checks.
Namespace Singletons

    Public NotInheritable Class CheckDigitSettings

        Private _VerificadorTamaño As Integer = PrimaryResource.GetConstant(167992)
        Public Property VerificadorTamaño As Integer
            Get
                Return _VerificadorTamaño
            End Get
            Set(value As Integer)
                _VerificadorTamaño = value
            End Set
        End Property

    End Class

End Namespace
