' Declares a sealed class with no members.
Namespace Singletons
Public NotInheritable Class IdleState

End Class
End Namespace
