' Declares an empty sealed class with no members in this namespace.
Namespace Singletons
NotInheritable Class ProgressHost : End Class
End Namespace
