' Declares a non-inheritable class that has no members.
Namespace Singletons

    Public NotInheritable Class DefaultOptions

    End Class

End Namespace
