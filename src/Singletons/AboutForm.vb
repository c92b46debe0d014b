' Builds the form from its designer-generated controls, then subscribes a handler to its Load
' event.
Namespace Singletons
Partial Public NotInheritable Class AboutForm

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf AboutForm_Load
    End Sub

    Private Sub AboutForm_Load(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
