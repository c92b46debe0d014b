Namespace Singletons
Public Class MainRibbonForm

    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Load is attached after InitializeComponent, so designer controls already exist when it
        ' runs.
        AddHandler Me.Load, AddressOf MainRibbonForm_Load
    End Sub

    Private Sub MainRibbonForm_Load(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
