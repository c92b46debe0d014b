' Declares an empty sealed class, visible only within this assembly.
Namespace Singletons
Friend NotInheritable Class ReservedPlaceholderJi
    Public Sub New()

    End Sub

End Class
End Namespace
