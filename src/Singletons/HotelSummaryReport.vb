' A sealed report class whose constructor only calls InitializeComponent.
Namespace Singletons
Public NotInheritable Class HotelSummaryReport

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
End Namespace
