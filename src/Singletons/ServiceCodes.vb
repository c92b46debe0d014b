' Wraps an Integer enum of service codes; an unset field holds 0, matching no member.
Namespace Singletons
Public NotInheritable Class ServiceCodes
    Public Enum ServiceCode As Integer
        CajaEspecial = 900
        Carta = 1000
        Responsiva = 2000
        RemisionesYFacturas = 3000
    End Enum
End Class
End Namespace
