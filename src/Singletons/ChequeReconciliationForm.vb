Namespace Singletons
''' <summary>
''' Code half of the partial form; InitializeComponent builds the designer controls.
''' </summary>
Public NotInheritable Class ChequeReconciliationForm
    Public Sub New()
        ' Set once per instance, before any designer controls exist.
        cTitulo = TextJoin.Concat(SecondaryResource.GetString2(1523158), ApplicationInfo.GetApplicationVersion())
        'Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    Dim cTitulo As String
End Class
End Namespace
