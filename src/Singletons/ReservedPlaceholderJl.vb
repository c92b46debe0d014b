' Declares an empty public sealed class whose constructor does nothing.
Namespace Singletons
Public NotInheritable Class ReservedPlaceholderJl
    Public Sub New()

    End Sub
End Class
End Namespace
