Imports MbDataSet
Imports MB_Modelos_Negocio.ENTIDADES
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports MB_RecursosGlobales
Imports MB_RecursosGlobales.Paises

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports ElraDor


Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Utils

Imports MB_Controles


Namespace Singletons
''' <summary>
''' The designer part of this class supplies the RibbonForm base, the controls and Dispose.
''' </summary>
Public NotInheritable Class PackingForm

    Sub New()
        MyBase.New()

        InitializeComponent()
        Gestor = Me
        Modulo = "IdentificarDocumento"
        MantenimientoCaption = "Separar Producto Formulado"
        MantenimientoDoc = "Proceso"
        AUTODetalle_Requisicion = "Estado = 1"
        ' Must stay after InitializeComponent: the binding source is created there, so assigning
        ' it earlier would hit a null reference.
        DetalleCompras_RequisicionBinding.DataSource = K02DS.Documentos
        Me.MDIChangeUltraEdit(0)

        ' Handlers are attached here, after InitializeComponent has created the controls, rather
        ' than with Handles clauses. Adding a Handles clause for any of these as well would run
        ' that handler twice per event.
        AddHandler Me.Load, AddressOf PackingForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
    End Sub

    Public Property IDDocumentoRequisicion As Integer = 0

    Public Property IDDocumento As Integer = 0
    Public Property TipoMovimiento As Integer = 0
    Public Property CajaSelected As Integer = 0



    Private Property LastScanned As String = ""
    Private Property LeyendoScanner As Boolean = False

    Public Property AutoGuardado As Boolean = False
    Public Property PreguntarTipoMovimientoTraspaso As Boolean = False
    Public Property PermitirCajaVacias As Integer = -1
    Public Property AlertarSeleccionCajaAnterior As Integer = -1

    ''' <summary>
    ''' Kept as text, so compare it with strings such as "0", not with numbers.
    ''' </summary>
    Public Property ModalidadAutoEmpacar As String = "0"

    Public Property RequerirPackingCompleto As Integer = 0
End Class
End Namespace
