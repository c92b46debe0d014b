' Builds the form's designer-generated controls when the form is constructed.
Namespace Singletons
Partial Public NotInheritable Class DataLayoutForm

    Public Sub New()
        InitializeComponent()

    End Sub


End Class
End Namespace
