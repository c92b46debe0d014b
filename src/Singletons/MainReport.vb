' Sealed class whose constructor calls InitializeComponent whenever an instance is created.
Namespace Singletons
Public NotInheritable Class MainReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
