' Ribbon form that fills itself from the Productos_Equivalencias source when it is built and
' exposes a customer ID and a product ID as settable properties. The constructor builds the
' designer controls, sets the caption and icon, and loads data before it attaches its event
' handlers. A key read from a constant opens screen help.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Namespace Singletons
Partial Public NotInheritable Class ProductEquivalenceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The default customer ID comes from a resource constant when the form is created, and the
    ''' IDCliente setter can replace it.
    ''' </summary>
    Dim _IDCliente As Integer = PrimaryResource.GetConstant(81316)
    ''' <summary>
    ''' Stays an empty string until a caller assigns IDProducto.
    ''' </summary>
    Dim _IDProducto As String = ""

    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Caption text comes from the label lookup rather than a literal.
        Me.Text = csEtiquetaCaptura.LeerEtiqueta(80381)
        Me.Icon = ObtenerIconoNegro()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        CargarCliente()
        ' Data loading runs after InitializeComponent, so the form passed to CargarTablas already
        ' holds its designer controls.
        CargarInventario()

        ' Handlers are attached here rather than with Handles clauses, and only after the data has
        ' loaded.
        AddHandler Me.Load, AddressOf ProductEquivalenceForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler RepositoryItemButtonEdit2.ButtonClick, AddressOf RepositoryItemButtonEdit2_ButtonClick

    End Sub

    Public Property IDCliente() As Integer
        Get
            Return _IDCliente
        End Get
        Set(ByVal Value As Integer)
            _IDCliente = Value
        End Set
    End Property

    Public Property IDProducto() As String
        Get
            Return _IDProducto
        End Get
        Set(ByVal Value As String)
            _IDProducto = Value
        End Set
    End Property


    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData
            ' The constant is cast to Keys, so only that exact key combination, modifiers
            ' included, opens help.
            Case CType(PrimaryResource.GetConstant(81164), Keys)
                ScreenHelp.OpenHelp(Me)
        End Select
        ' The base call runs for every key, including the help key, so normal dialog-key handling
        ' still applies after help opens.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' Which customer data the screen reads is not known.
    ''' </summary>
    Private Sub CargarCliente()
    End Sub

    Private Sub CargarInventario()
        CargarTablas(Me, DraneLix.Productos_Equivalencias)
    End Sub

    Private Sub ProductEquivalenceForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub
End Class
End Namespace
