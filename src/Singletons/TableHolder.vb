' Declares a sealed class with no members, fields or behavior.
Namespace Singletons
    Public NotInheritable Class TableHolder

    End Class
End Namespace
