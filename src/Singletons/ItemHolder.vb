' Declares a sealed class with no members, fields or behavior.
Namespace Singletons
    Public NotInheritable Class ItemHolder

    End Class
End Namespace
