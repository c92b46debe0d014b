' Declares a sealed class with no members, fields or behavior.
Namespace Singletons
    Public NotInheritable Class OrderHolder

    End Class
End Namespace
