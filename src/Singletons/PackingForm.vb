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

    ''' <summary>
    ''' Set to the form itself in the constructor, so it always refers to this same instance.
    ''' </summary>
    Private Gestor As Form
    ''' <summary>
    ''' Modulo, MantenimientoCaption and MantenimientoDoc get fixed text in the constructor, and no
    ''' code shown here changes them afterwards.
    ''' </summary>
    Private Modulo As String
    Private MantenimientoCaption As String
    Private MantenimientoDoc As String
    ''' <summary>
    ''' Holds the filter-style text "Estado = 1", which is assigned once in the constructor.
    ''' </summary>
    Private AUTODetalle_Requisicion As String

    ''' <summary>
    ''' What the edit mode change does is not known.
    ''' </summary>
    Private Sub MDIChangeUltraEdit(ByVal Modo As Integer)
    End Sub

    ''' <summary>
    ''' Builds the form in a fixed order: first the designer controls, then the text fields, then
    ''' the binding to SYSAVIA.Documentos, then edit mode 0, and last the event wiring. Because the
    ''' handlers are attached last, none of them can receive an event raised before the data source
    ''' is in place.
    ''' </summary>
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
        DetalleCompras_RequisicionBinding.DataSource = SYSAVIA.Documentos
        ' Edit mode 0 is the starting mode, and it is requested only after the binding source
        ' already holds its data.
        Me.MDIChangeUltraEdit(0)

        ' Handlers are attached here, after InitializeComponent has created the controls, rather
        ' than with Handles clauses. Adding a Handles clause for any of these as well would run
        ' that handler twice per event.
        AddHandler Me.Load, AddressOf PackingForm_Load
        ' Each button's ItemClick goes to its own handler, named with the same number as the
        ' button.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        ' DevExpress raises FocusedRowChanged each time the focused row of GridView1 moves, so
        ' this handler follows the current row in that grid.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        ' A double click anywhere on GridView2 raises this event, not only a click on a data row.
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
    End Sub

    ''' <summary>
    ''' Public auto-properties that all start at 0, so a caller that sets none of them leaves the
    ''' document IDs, the movement type and the selected box at 0.
    ''' </summary>
    Public Property IDDocumentoRequisicion As Integer = 0

    Public Property IDDocumento As Integer = 0
    Public Property TipoMovimiento As Integer = 0
    Public Property CajaSelected As Integer = 0



    ''' <summary>
    ''' Private scanner state that only this form can change: the last scanned text starts empty and
    ''' the reading flag starts False.
    ''' </summary>
    Private Property LastScanned As String = ""
    Private Property LeyendoScanner As Boolean = False

    ''' <summary>
    ''' Both flags stay False unless a caller sets them.
    ''' </summary>
    Public Property AutoGuardado As Boolean = False
    Public Property PreguntarTipoMovimientoTraspaso As Boolean = False
    ''' <summary>
    ''' These two start at -1 instead of 0 or 1, so a setting that was never assigned can be told
    ''' apart from one set explicitly.
    ''' </summary>
    Public Property PermitirCajaVacias As Integer = -1
    Public Property AlertarSeleccionCajaAnterior As Integer = -1

    ''' <summary>
    ''' Kept as text, so compare it with strings such as "0", not with numbers.
    ''' </summary>
    Public Property ModalidadAutoEmpacar As String = "0"

    ''' <summary>
    ''' Starts at 0 until a caller assigns it.
    ''' </summary>
    Public Property RequerirPackingCompleto As Integer = 0

    ''' <summary>
    ''' Attached to Me.Load in the constructor, so it runs when the form first loads, after the
    ''' constructor has finished and the binding has been set.
    ''' </summary>
    Private Sub PackingForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
