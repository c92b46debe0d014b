' Declares a sealed class whose constructor just calls InitializeComponent.
Namespace Singletons
Public NotInheritable Class BankReportForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
