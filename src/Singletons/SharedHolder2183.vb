' Keeps one string in a shared field visible across the assembly.
Namespace Singletons
Friend NotInheritable Class SharedHolder2183
    Friend Shared SharedText218 As String
End Class
End Namespace
