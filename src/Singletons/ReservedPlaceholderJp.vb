' Declares a public sealed class with no members beyond the implicit constructor.
Namespace Singletons
Public NotInheritable Class ReservedPlaceholderJp

End Class
End Namespace
