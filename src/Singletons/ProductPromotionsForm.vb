Namespace Singletons
Public NotInheritable Class ProductPromotionsForm
    ''' <summary>
    ''' InitializeComponent must run first; it creates the grid, ribbon and labels.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Property IDProducto As String

    Public Property NombreProducto As String

End Class
End Namespace
