' Sealed class holding only a private integer field, _Suc, that starts at 1.
Namespace Singletons
Public NotInheritable Class RetryPolicy

    Private _Suc As Integer = 1

End Class
End Namespace
