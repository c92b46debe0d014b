Namespace Singletons
Public NotInheritable Class SplashForm

    ''' <summary>
    ''' Load is hooked after InitializeComponent, so designer controls already exist.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.Load, AddressOf SplashForm_Load

    End Sub
    Private Sub SplashForm_Load(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
