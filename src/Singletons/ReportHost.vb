' Sealed class whose only member is an empty public constructor.
Namespace Singletons
Public NotInheritable Class ReportHost

    Public Sub New()
    End Sub

End Class
End Namespace
