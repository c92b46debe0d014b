' Builds the working state that promotion evaluation reads: a set of data tables, the row and
' product currently being examined, and two parallel groups of Boolean flags. PromotionProcessor
' receives only the global promotions table through its constructor. Every other table and row
' stays Nothing until a caller assigns it through the public properties, so those must be set
' before any code reads them. Every numeric and flag default comes from a PrimaryResource
' constant, and most text defaults come from SecondaryResource strings, so the values live in the
' resource layer rather than here. The remaining classes are empty shells, apart from TaxIdentity
' and MovementFilter, which each seed a small default.
Imports ElraDor

Namespace Singletons
''' <summary>
''' Friend, so only code in this assembly can create it. All state is exposed as mutable public
''' properties, so any code holding the same instance sees every change made by the others.
''' </summary>
Friend NotInheritable Class PromotionProcessor
#Region "Atributos    "

    ''' <summary>
    ''' Set only from the constructor's optional argument, so it is Nothing when the processor is
    ''' built without one.
    ''' </summary>
    Public Property dtPromocionesGlobales As DataTable

    Public Property dtPromocionesGlobales_Detalle As DataTable

    ''' <summary>
    ''' Typed tables from MbDataSet that the constructor never fills, so they stay Nothing until a
    ''' caller assigns them.
    ''' </summary>
    Public Property dtDetalleCompras As MbDataSet.DetalleComprasDataTable

    Public Property dtProductos As MbDataSet.ProductosDataTable

    Public Property dtTiposProductos As MbDataSet.TiposProductosDataTable

    ''' <summary>
    ''' Assigned twice in the constructor, and only the value read from the user registry at the end
    ''' survives.
    ''' </summary>
    Public Property DefaultMensajeSinPromo As String

    ''' <summary>
    ''' Both rows start as Nothing and hold whatever row a caller is currently working with.
    ''' </summary>
    Public Property drProcesada As DataRow

    Public Property drPromo As DataRow

    Public Property U_IDDocumento As String

    Public Property NombrePromo As String

    Public Property TipoMovimiento As Integer

    Public Property NumSuc As Integer

    Public Property IDTipoProd As Integer

    Public Property IDProducto As String

    Public Property ProductoDR As DataRow

    Public Property TipoProdCategoria1 As String

    Public Property TipoProdCategoria2 As String

    ''' <summary>
    ''' Starts from a resource constant, like the flags below, rather than from a literal False.
    ''' </summary>
    Public Property IsPromoAplicada As Boolean

    ''' <summary>
    ''' Each Condicion flag pairs with an AplicarCondicion flag of the same suffix further down.
    ''' Each flag in both groups is seeded from its own resource constant, so neither group's
    ''' defaults are derived from the other.
    ''' </summary>
    Public Property CondicionIDTipoProd As Boolean

    Public Property CondicionTipoMovimiento As Boolean

    Public Property CondicionNumSuc As Boolean

    Public Property CondicionIDProducto As Boolean

    Public Property CondicionCantidad As Boolean

    Public Property CondicionIDUser As Boolean

    Public Property CondicionFecha As Boolean

    Public Property CondicionTipoProdCategoria1 As Boolean

    Public Property CondicionTipoProdCategoria2 As Boolean

    Public Property CondicionNumeroSerie As Boolean

    Public Property CondicionDiaSemana As Boolean

    Public Property CondicionHora As Boolean

    Public Property CondicionMontoTotalTicket As Boolean

    Public Property CondicionContraseña As Boolean

    Public Property CondicionLote As Boolean

    Public Property CondicionFechaCaducidad As Boolean

    Public Property CondicionFechaCaducidadMenor As Boolean

    Public Property AplicarCondicionIDTipoProd As Boolean

    Public Property AplicarCondicionTipoMovimiento As Boolean

    Public Property AplicarCondicionNumSuc As Boolean

    Public Property AplicarCondicionIDProducto As Boolean

    Public Property AplicarCondicionCantidad As Boolean

    Public Property AplicarCondicionIDUser As Boolean

    Public Property AplicarCondicionFecha As Boolean

    Public Property AplicarCondicionTipoProdCategoria1 As Boolean

    Public Property AplicarCondicionTipoProdCategoria2 As Boolean

    Public Property AplicarCondicionNumeroSerie As Boolean

    Public Property AplicarCondicionDiaSemana As Boolean

    Public Property AplicarCondicionHora As Boolean

    Public Property AplicarCondicionMontoTotalTicket As Boolean

    Public Property AplicarCondicionContraseña As Boolean

    Public Property AplicarCondicionLote As Boolean

    Public Property AplicarCondicionFechaCaducidad As Boolean

    Public Property AplicarCondicionFechaCaducidadMenor As Boolean

    Public Property Logger As Logger

    ''' <summary>
    ''' An untyped ArrayList, so entries come back as Object and need casting. The constructor loads
    ''' it with fifteen strings.
    ''' </summary>
    Public Property ListadoPromociones As ArrayList

    ''' <summary>
    ''' Handlers receive no arguments, so any detail about the completed step must be read from this
    ''' instance's properties.
    ''' </summary>
    Public Event StepCompleted As ProcessStep

#End Region

    Public Delegate Sub ProcessStep()

    ''' <summary>
    ''' Order matters for DefaultMensajeSinPromo, which is written first and then replaced by the
    ''' last statement.
    ''' </summary>
    Public Sub New(Optional ByVal dtPromociones As DataTable = Nothing)
        ' Inicializar componentes
        MyBase.New

        ' Inicializar atributos
        Me.DefaultMensajeSinPromo = SecondaryResource.GetString2(405706)
        Me.U_IDDocumento = ""
        Me.NombrePromo = ""
        Me.TipoMovimiento = PrimaryResource.GetConstant(163444)
        Me.NumSuc = PrimaryResource.GetConstant(163448)
        Me.IDTipoProd = PrimaryResource.GetConstant(163452)
        Me.IDProducto = ""
        ' Unlike the neighbouring defaults, the two category names are literals, so changing them
        ' means editing this code.
        Me.TipoProdCategoria1 = "CIBOX"
        Me.TipoProdCategoria2 = "COMBO"
        ' The comparison turns the integer constant into a flag: 0 gives False, and any other
        ' value, such as 1 or -1, gives True. Every flag below uses the same rule.
        Me.IsPromoAplicada = PrimaryResource.GetConstant(163456) <> 0
        Me.CondicionIDTipoProd = PrimaryResource.GetConstant(163460) <> 0
        Me.CondicionTipoMovimiento = PrimaryResource.GetConstant(163464) <> 0
        Me.CondicionNumSuc = PrimaryResource.GetConstant(163468) <> 0
        Me.CondicionIDProducto = PrimaryResource.GetConstant(163472) <> 0
        Me.CondicionCantidad = PrimaryResource.GetConstant(163476) <> 0
        Me.CondicionIDUser = PrimaryResource.GetConstant(163480) <> 0
        Me.CondicionFecha = PrimaryResource.GetConstant(163484) <> 0
        Me.CondicionTipoProdCategoria1 = PrimaryResource.GetConstant(163488) <> 0
        Me.CondicionTipoProdCategoria2 = PrimaryResource.GetConstant(163492) <> 0
        Me.CondicionNumeroSerie = PrimaryResource.GetConstant(163496) <> 0
        Me.CondicionDiaSemana = PrimaryResource.GetConstant(163500) <> 0
        Me.CondicionHora = PrimaryResource.GetConstant(163504) <> 0
        Me.CondicionMontoTotalTicket = PrimaryResource.GetConstant(163508) <> 0
        Me.CondicionContraseña = PrimaryResource.GetConstant(163512) <> 0
        Me.CondicionLote = PrimaryResource.GetConstant(163516) <> 0
        Me.CondicionFechaCaducidad = PrimaryResource.GetConstant(163520) <> 0
        Me.CondicionFechaCaducidadMenor = PrimaryResource.GetConstant(163524) <> 0
        Me.AplicarCondicionIDTipoProd = PrimaryResource.GetConstant(163528) <> 0
        Me.AplicarCondicionTipoMovimiento = PrimaryResource.GetConstant(163532) <> 0
        Me.AplicarCondicionNumSuc = PrimaryResource.GetConstant(163536) <> 0
        Me.AplicarCondicionIDProducto = PrimaryResource.GetConstant(163540) <> 0
        Me.AplicarCondicionCantidad = PrimaryResource.GetConstant(163544) <> 0
        Me.AplicarCondicionIDUser = PrimaryResource.GetConstant(163548) <> 0
        Me.AplicarCondicionFecha = PrimaryResource.GetConstant(163552) <> 0
        Me.AplicarCondicionTipoProdCategoria1 = PrimaryResource.GetConstant(163556) <> 0
        Me.AplicarCondicionTipoProdCategoria2 = PrimaryResource.GetConstant(163560) <> 0
        Me.AplicarCondicionNumeroSerie = PrimaryResource.GetConstant(163564) <> 0
        Me.AplicarCondicionDiaSemana = PrimaryResource.GetConstant(163568) <> 0
        Me.AplicarCondicionHora = PrimaryResource.GetConstant(163572) <> 0
        Me.AplicarCondicionMontoTotalTicket = PrimaryResource.GetConstant(163576) <> 0
        Me.AplicarCondicionContraseña = PrimaryResource.GetConstant(163580) <> 0
        Me.AplicarCondicionLote = PrimaryResource.GetConstant(163584) <> 0
        Me.AplicarCondicionFechaCaducidad = PrimaryResource.GetConstant(163588) <> 0
        Me.AplicarCondicionFechaCaducidadMenor = PrimaryResource.GetConstant(163592) <> 0
        Me.Logger = New Logger("")

        Me.ListadoPromociones = New ArrayList

        Me.dtPromocionesGlobales = dtPromociones

        ' The fifteen entries are added in this fixed order, so any code that reads them by index
        ' depends on it.
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(398987))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399050))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399417))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399135))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399196))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399239))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(398768))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(398735))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(398821))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(398889))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399278))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399303))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399496))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(399557))
        Me.ListadoPromociones.Add(SecondaryResource.GetString2(405765))

        ' The resource string is passed as the second argument to GetValue, with an empty first
        ' argument. Whatever GetValue returns replaces the value set at the top of the
        ' constructor.
        Me.DefaultMensajeSinPromo = UserRegistry.GetCurrentUser().GetValue("", SecondaryResource.GetString2(405706))
    End Sub

End Class

''' <summary>
''' Like the other empty classes below it, this class has only a parameterless constructor and
''' carries no data.
''' </summary>
Public NotInheritable Class CartLine
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class PurchaseSummary
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class PromoRule
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class DiscountInfo
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class ReceiptFormatter
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Nested inside ReceiptFormatter, so outside code refers to it as
    ''' ReceiptFormatter.ReceiptLine.
    ''' </summary>
    Public NotInheritable Class ReceiptLine
        Public Sub New()
        End Sub
    End Class
End Class

Public NotInheritable Class TicketTotals
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class PromoCatalog
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class StoreInfo
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class TaxIdentity
    Public Property RFC As String

    Public Property RFCGlobal As String

    Public Sub New()
        Me.RFC = ""
        ' RFC starts empty, while RFCGlobal is loaded from a resource string, so the two start
        ' with different defaults.
        Me.RFCGlobal = SecondaryResource.GetString2(357903)
    End Sub
End Class

Public NotInheritable Class BranchConfig
    Public Sub New()
    End Sub
End Class

''' <summary>
''' Friend like PromotionProcessor, unlike the Public classes around it, so it is visible only
''' inside this assembly.
''' </summary>
Friend NotInheritable Class SessionState
    Public Sub New()
    End Sub
End Class

Public NotInheritable Class MovementFilter
    Public Property TipoMovimiento As Integer

    Public Sub New()
        ' Seeded from its own resource constant, separate from the one PromotionProcessor uses for
        ' its TipoMovimiento property, so the two defaults can differ.
        Me.TipoMovimiento = PrimaryResource.GetConstant(166304)
    End Sub
End Class

Public NotInheritable Class PriceCalculator
    Public Sub New()
    End Sub
End Class
End Namespace
