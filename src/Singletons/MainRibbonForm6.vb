' Builds the form solely by running its designer-generated component initialization.
Namespace Singletons
Partial Public NotInheritable Class MainRibbonForm6

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
