' Declares an empty public sealed class whose constructor does nothing.
Namespace Singletons
Public NotInheritable Class ReservedPlaceholderKc
    Public Sub New()

    End Sub

End Class
End Namespace
