' Sealed class whose only constructor calls InitializeComponent whenever an instance is created.
Namespace Singletons
Public NotInheritable Class PurchaseDetailForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
