' Builds the form's designer controls, then attaches an empty Load handler.
Namespace Singletons
Partial Public Class ContractStagesForm

    Public Sub New()
        InitializeComponent()
        ' Wired by AddHandler here because the handler has no Handles clause.
        AddHandler Me.Load, AddressOf ContractStagesForm_Load
    End Sub

    Private Sub ContractStagesForm_Load(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
