' Declares a partial form class whose constructor first sets up its components and then attaches
' the load event and three toolbar item clicks to private handlers. Callers configure the form
' through public properties before showing it. Most numeric and Boolean defaults come from
' PrimaryResource lookups by integer key. A CashPayment instance is kept for code in the same
' assembly.
Namespace Singletons
Partial Public NotInheritable Class CheckoutForm

    Public Sub New()
        InitializeComponent()
        ' AddHandler dereferences each button field, so this wiring has to follow
        ' InitializeComponent.
        AddHandler Me.Load, AddressOf CheckoutForm_Load
        AddHandler GuardarBtn.ItemClick, AddressOf GuardarBtn_ItemClick
        AddHandler CxCBtn.ItemClick, AddressOf CxCBtn_ItemClick
        AddHandler BackBtn.ItemClick, AddressOf BackBtn_ItemClick
    End Sub

    Public Property U_IDDocumento As String = ""
    ''' <summary>
    ''' Property initializers run once per instance, before the constructor body, so every new form
    ''' repeats these lookups.
    ''' </summary>
    Public Property TotalVenta As Double = PrimaryResource.GetDoubleConstant(312556)
    ''' <summary>
    ''' _NumSuc and _DefaultCuentaBancaria start as DBNull.Value, so readers must test for DBNull
    ''' before converting either value.
    ''' </summary>
    Public Property _NumSuc As Object = DBNull.Value
    Public Property Beneficiario As String = ""
    Public Property _DefaultTipoMovimiento As Integer = PrimaryResource.GetConstant(312564)
    Public Property _DefaultCuentaBancaria As Object = DBNull.Value
    Public Property CambioEfectivoCliente As Double = PrimaryResource.GetDoubleConstant(312568)
    Public Property EfectivoEntregado As Double = PrimaryResource.GetDoubleConstant(312576)
    Public Property _DefaultFormaPago As String = ""
    Public Property _TipoMovimientoDocumento As Integer = PrimaryResource.GetConstant(312584)
    ''' <summary>
    ''' Boolean defaults use a nonzero test, so any nonzero constant gives True and zero gives
    ''' False.
    ''' </summary>
    Public Property _ShowCloseButton As Boolean = PrimaryResource.GetConstant(312588) <> 0
    Public Property _ListadoMetodosPago As String = ""
    Public Property _MontoValidarCamposTarjeta As Integer = PrimaryResource.GetConstant(312592)
    Public Enum SalesMode
        ModeOne = 1000
        ModeTwo = 2000
        ModeThree = 3000
    End Enum
    ''' <summary>
    ''' CType does not validate, so a constant other than 1000, 2000 or 3000 is kept as an unnamed
    ''' SalesMode value.
    ''' </summary>
    Public Property ModoVenta As SalesMode = CType(PrimaryResource.GetConstant(312596), SalesMode)
    Public Property IDCliente As Integer = PrimaryResource.GetConstant(312600)
    Public Property NumeroCobro As Integer = PrimaryResource.GetConstant(312604)
    Private _walletRecord As New WalletRecord
    Public Property AllowCancelar As Boolean = PrimaryResource.GetConstant(312608) <> 0
    Public Property _IDDocumento As String = NumberText.FromInteger(PrimaryResource.GetConstant(312612))
    Public Property ImprimirPolizaCobro As Boolean = PrimaryResource.GetConstant(312616) <> 0
    ''' <summary>
    ''' Each form gets its own CashPayment, and Friend limits access to the same assembly.
    ''' </summary>
    Friend Property ResultadoCobro As New CashPayment
    Public Property Localizer As Localizer
    Private _historyTracker As HistoryTracker

    Private Sub CheckoutForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub GuardarBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CxCBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
