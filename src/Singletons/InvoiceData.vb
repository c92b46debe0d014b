' Groups the types used for invoice figures. TaxLine holds one line's price, quantity, discount,
' subtotal, IVA and IEPS amounts and rates, and total. InvoiceCalculation selects a calculation
' function. No member here computes anything: callers set each figure, and the class does not
' derive one figure from another. The outer class also keeps an invoice DataTable for use within
' the assembly.
Namespace Singletons
Friend NotInheritable Class InvoiceData

    ''' <summary>
    ''' All amounts are Double, so they carry binary rounding. For example, 0.1 + 0.2 comes out as
    ''' 0.30000000000000004 rather than exactly 0.3.
    ''' </summary>
    Public NotInheritable Class TaxLine

        Private _IEPS As Double

        Property IEPS() As Double
            Get
                Return _IEPS
            End Get

            Set(ByVal value As Double)
                _IEPS = value
            End Set
        End Property

        Private _IVA As Double
        Property IVA() As Double
            Get
                Return _IVA
            End Get

            Set(ByVal value As Double)
                _IVA = value
            End Set
        End Property

        Private _TasaIVA As Double

        Property TasaIVA() As Double
            Get
                Return _TasaIVA
            End Get

            Set(ByVal value As Double)
                _TasaIVA = value
            End Set
        End Property

        Private _TasaIEPS As Double

        Property TasaIEPS() As Double
            Get
                Return _TasaIEPS
            End Get

            Set(ByVal value As Double)
                _TasaIEPS = value
            End Set
        End Property

        Private _SubTotal As Double

        Property SubTotal() As Double
            Get
                Return _SubTotal
            End Get

            Set(ByVal value As Double)
                _SubTotal = value
            End Set
        End Property

        Private _Precio As Double

        Property Precio() As Double
            Get
                Return _Precio
            End Get

            Set(ByVal value As Double)
                _Precio = value
            End Set
        End Property

        Private _Cantidad As Double

        Property Cantidad() As Double
            Get
                Return _Cantidad
            End Get

            Set(ByVal value As Double)
                _Cantidad = value
            End Set
        End Property

        Private _Descuento As Double

        Property Descuento() As Double
            Get
                Return _Descuento
            End Get

            Set(ByVal value As Double)
                _Descuento = value
            End Set
        End Property

        Private _Total As Double

        Property Total() As Double
            Get
                Return _Total
            End Get

            Set(ByVal value As Double)
                _Total = value
            End Set
        End Property

        ''' <summary>
        ''' Every amount and rate starts at 0, so a line that is never filled reads as all zeros.
        ''' </summary>
        Sub New()
            Precio = 0
            Cantidad = 0
            Descuento = 0
            Total = 0
            SubTotal = 0

            IVA = 0
            TasaIVA = 0
            TasaIEPS = 0
            IEPS = 0
        End Sub

    End Class

    Public NotInheritable Class InvoiceCalculation

        Enum CalculationMode
            Contado = 0
            Credito = 1
        End Enum

        Enum CalculationFunction
            Costo = 0
            Secondary = 1
        End Enum

        Private _FuncionCalculo As CalculationFunction
        Property FuncionCalculo() As CalculationFunction
            Get
                Return _FuncionCalculo
            End Get

            Set(ByVal value As CalculationFunction)
                _FuncionCalculo = value
            End Set
        End Property

        ''' <summary>
        ''' The constructor picks Secondary rather than the enum's zero value, Costo, so a new
        ''' instance uses Secondary until it is changed.
        ''' </summary>
        Public Sub New()
            FuncionCalculo = CalculationFunction.Secondary
        End Sub

    End Class

    ''' <summary>
    ''' Friend keeps _invoiceTable visible only inside this assembly. It starts as Nothing and stays
    ''' that way until code in the assembly assigns it.
    ''' </summary>
    Friend _invoiceTable As DataTable

End Class
End Namespace
