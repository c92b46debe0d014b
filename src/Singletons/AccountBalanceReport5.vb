Namespace Singletons
Public NotInheritable Class AccountBalanceReport5

    ''' <summary>
    ''' Bands, tables and calculated fields exist only after InitializeComponent runs.
    ''' </summary>
    Sub New()
        MyBase.New()

        'El Diseñador de informes requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

End Class
End Namespace
