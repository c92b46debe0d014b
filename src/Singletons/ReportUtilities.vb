' Sealed class whose only constructor is private, so code outside the class cannot create
' instances.
Namespace Singletons
    Public NotInheritable Class ReportUtilities

        Private Sub New()

        End Sub
    End Class
End Namespace
