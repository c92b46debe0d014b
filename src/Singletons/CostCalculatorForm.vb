' Holds the calculator's working values as public properties, with the tax rates and total cost
' starting as DBNull.Value instead of zero. F1 opens help, and every key is passed to a shared
' router.
Namespace Singletons
Public NotInheritable Class CostCalculatorForm
    Public Property IDProducto As String = ""
    ''' <summary>
    ''' Declared without a type, so this and ImporteCostoTotal are Object and can hold DBNull or a
    ''' number.
    ''' </summary>
    Public Property TasaIVA = DBNull.Value
    Public Property TasaIEPS = DBNull.Value
    Public Property CantidadEquivalente As Double = 0
    Public Property MargenUtilidad As Double = 0
    ''' <summary>
    ''' Left unset, this starts at Factores, the enum's zero value.
    ''' </summary>
    Public Property Tab As CalculatorTab
    Public Property ImporteCostoTotal = DBNull.Value
    Public Property Presentacion As String = ""
    Public Property UnidadPresentacion As Double
    Public Property Cantidad As Double
    Public Property CostoUnitario As Double
    Public Property PrecioVenta As Double
    Public Property Descuento As Double
    Public Property IVA As Double
    Public Property IEPS As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Enum CalculatorTab
        Factores
        Cerv
        SubTotal
        ImportesManual
        MargenUtilidad
        CostoUnidad
    End Enum

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F1
                ScreenHelp.OpenHelp(Me)
        End Select
        ' F1 still falls through to here, so the router's result is returned for every key.
        Return BaseMethodCaller.RouteKey(Me, keyData)
    End Function
End Class
End Namespace
