' Declares a sealed class with no members, fields or behavior.
Namespace Singletons
    Public NotInheritable Class TicketHolder

    End Class
End Namespace
