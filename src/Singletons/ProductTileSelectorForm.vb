' Form that holds caller-set lists of relation types to ask about and selected sub-product IDs,
' plus a current relation type read from PrimaryResource constants. Its constructor builds the
' designer controls, then attaches handlers for closing, loading, tile item clicks and a button
' click.
Namespace Singletons
Public NotInheritable Class ProductTileSelectorForm
    ''' <summary>
    ''' Each list is created empty for every instance, so callers can add items without assigning a
    ''' list first.
    ''' </summary>
    Public Property TiposRelacionesToAsk As New List(Of String)
    Public Property IDSubProductoSelected As New List(Of String)
    Public Property TipoRelacionActual As Integer = PrimaryResource.GetConstant(979064)
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.FormClosing, AddressOf ProductTileSelectorForm_FormClosing
        AddHandler Me.Load, AddressOf ProductTileSelectorForm_Load
        ' TileView1 and SimpleButton1 exist only after InitializeComponent runs, so these handlers
        ' must be attached after that call.
        AddHandler TileView1.ItemClick, AddressOf TileView1_ItemClick
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
    End Sub
#Region "Properties"
    Private btn_Add_Val As Integer = PrimaryResource.GetConstant(979068)
    Private btn_Remove_Val As Integer = PrimaryResource.GetConstant(979072)
    ''' <summary>
    ''' Each name is a single character made by Chr from a constant code.
    ''' </summary>
    Private btn_Add_name As String = Chr(PrimaryResource.GetConstant(979076))
    Private btn_Remove_Name As String = Chr(PrimaryResource.GetConstant(979080))
    Private btn_Select_Name As String = Chr(PrimaryResource.GetConstant(979084))
#End Region

    Private Sub ProductTileSelectorForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub ProductTileSelectorForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TileView1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
