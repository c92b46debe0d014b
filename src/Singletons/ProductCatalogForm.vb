' Connects the catalog form's activation event, one toolbar button and nine editors to handlers
' once, at construction. Four lookup editors share one handler, and the five Ropa_ editors share
' another. A shared handler can tell which editor changed only through sender.
Namespace Singletons
Friend NotInheritable Class ProductCatalogForm
    Public Property CatalogoProductosParent As ProductsForm

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent because that call creates the controls;
        ' subscribing earlier would dereference Nothing.
        AddHandler Activated, AddressOf ProductCatalogForm_Activated
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler ColorLookup.EditValueChanged, AddressOf Filtros_EditValueChanged
        AddHandler CategoriaTipoProductoLookup.EditValueChanged, AddressOf Filtros_EditValueChanged
        AddHandler CalidadLook.EditValueChanged, AddressOf Filtros_EditValueChanged
        AddHandler LogoLookUp.EditValueChanged, AddressOf Filtros_EditValueChanged
        AddHandler Ropa_ListaPrecios.EditValueChanged, AddressOf Ropa_EditValueChanged
        AddHandler Ropa_Calidad.EditValueChanged, AddressOf Ropa_EditValueChanged
        AddHandler Ropa_Grupo.EditValueChanged, AddressOf Ropa_EditValueChanged
        AddHandler Ropa_Color.EditValueChanged, AddressOf Ropa_EditValueChanged
        AddHandler Ropa_TipoProd.EditValueChanged, AddressOf Ropa_EditValueChanged
    End Sub

    ''' <summary>
    ''' Activated is raised each time the form regains focus, not only when it is first shown.
    ''' </summary>
    Private Sub ProductCatalogForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub Filtros_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The sender is whichever of the five Ropa_ editors raised EditValueChanged.
    ''' </summary>
    Private Sub Ropa_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
