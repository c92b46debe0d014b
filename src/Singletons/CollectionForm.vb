' Holds the state of a payment-collection form as public properties (document id, balance and
' totals, cash handed over and change, default payment settings, sale mode, client and receipt
' numbers) that other code can read and set on the instance. It also builds the window title from
' a status string. The constructor first builds the controls through InitializeComponent and then
' attaches each control's event to a private handler. Several handlers serve two controls each, so
' a change to one of them affects both triggers.
Namespace Singletons
Public NotInheritable Class CollectionForm


    '/////////////////////////////////////////////////////////// ******* VARIABLES ******** ////////////////////////////////////////////////////////////////////////

    Private _statusText As String = ""

    Public Property U_IDDocumento As String = ""
    Public Property Saldo As Double
    Public Property TotalCobrado As Double
    Public Property TotalVenta As Double
    ''' <summary>
    ''' Starts as DBNull.Value rather than Nothing, so an unassigned value already holds a database
    ''' null; _DefaultCuentaBancaria starts the same way.
    ''' </summary>
    Public Property _NumSuc As Object = DBNull.Value
    Public Property Beneficiario As String = ""
    Public Property _Temp_IDDocs As String = ""

    Public Property _DefaultTipoMovimiento As Int32


    Public Property _DefaultCuentaBancaria As Object = DBNull.Value


    Public Property CambioEfectivoCliente As Double
    Public Property EfectivoEntregado As Double
    Public Property _DefaultFormaPago As String = ""


    Public Property _TipoMovimientoDocumento As Int32


    Public Property _ShowCloseButton As Boolean ' Permite mostrar / Ocultar el Boton de Cerrar.


    Public Property _ListadoMetodosPago As String = "" ' Permite Bloquear lista de formas de pago para ver unicamente las que se indiquen, trabaja sobre la tabla "FormasPagoTiposMovDocumento"


    Public Property _MontoValidarCamposTarjeta As Int32

    ''' <summary>
    ''' Defaults to 0, which matches none of the SaleMode members until a value is assigned.
    ''' </summary>
    Public Property ModoVenta As SaleMode

    Public Property IDCliente As Int32
    Public Property NumeroCobro As Int32

    ''' <summary>
    ''' A new WalletRecord is created with each form instance and is private to it.
    ''' </summary>
    Private _registro As New WalletRecord()

    Public Property AllowCancelar As Boolean

    Public Property ImprimirPolizaCobro As Boolean

    Public Property Localizer As Localizer

    ''' <summary>
    ''' InitializeComponent must run before the AddHandler calls, because the controls it creates
    ''' are Nothing until then and attaching to them would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' OnBarButton6Click handles both this edit-value change and BarButtonItem6 clicks,
        ' OnBarButton4Click serves SimpleButton2 and BarButtonItem4, and OnBarButton5Click serves
        ' ComboBoxEdit1 and BarButtonItem5. Handlers declared with plain EventArgs still accept
        ' the bar items' ItemClickEventArgs through VB's relaxed delegate conversion.
        AddHandler TextEdit2.EditValueChanged, AddressOf OnBarButton6Click
        AddHandler SimpleButton2.Click, AddressOf OnBarButton4Click
        AddHandler ComboBoxEdit1.SelectedIndexChanged, AddressOf OnBarButton5Click
        AddHandler BarButtonItem2.ItemClick, AddressOf OnBarButton2Click
        AddHandler USDTotal.EditValueChanged, AddressOf OnUsdTotalChanged
        AddHandler CADTotal.EditValueChanged, AddressOf OnCadTotalChanged
        AddHandler EURTotal.EditValueChanged, AddressOf OnEurTotalChanged
        AddHandler BarButtonItem3.ItemClick, AddressOf OnBarButton3Click
        AddHandler BarButtonItem4.ItemClick, AddressOf OnBarButton4Click
        AddHandler SimpleButton3.Click, AddressOf OnSaveButtonClick
        AddHandler BarButtonItem5.ItemClick, AddressOf OnBarButton5Click
        AddHandler BarButtonItem6.ItemClick, AddressOf OnBarButton6Click
        AddHandler BarButtonItem7.ItemClick, AddressOf OnBarButton7Click
        AddHandler BarButtonItem8.ItemClick, AddressOf OnBarButton8Click
        AddHandler BarButtonItem9.ItemClick, AddressOf OnBarButton9Click
    End Sub

    ''' <summary>
    ''' Returns only the stored status, without the resource prefix that SetStatusText adds to the
    ''' title.
    ''' </summary>
    Public Function GetStatusText() As String
        Return _statusText
    End Function

    ''' <summary>
    ''' Keeps the raw value for GetStatusText and sets the title to a resource string, looked up by
    ''' numeric id, followed by that value.
    ''' </summary>
    Public Sub SetStatusText(value As String)
        _statusText = value
        Me.Text = SecondaryResource.GetString2(3260340) & _statusText
    End Sub

    ''' <summary>
    ''' Member values are explicit and 1000 apart, so the numeric value of a mode is 1000, 2000 or
    ''' 3000, not its position in the list.
    ''' </summary>
    Public Enum SaleMode
        Standard = 1000
        Express = 2000
        Deferred = 3000
    End Enum

    Private Sub OnBarButton6Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnBarButton4Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnBarButton5Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnBarButton2Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' USDTotal, CADTotal and EURTotal each have their own change handler, so each currency total
    ''' is handled separately.
    ''' </summary>
    Private Sub OnUsdTotalChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnCadTotalChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnEurTotalChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnBarButton3Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub OnSaveButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnBarButton7Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub OnBarButton8Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub OnBarButton9Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
