Namespace Singletons
Public Class ReportLayout

    ''' <summary>
    ''' Bands and controls exist only after InitializeComponent, so any setup must follow it.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

End Class
End Namespace
