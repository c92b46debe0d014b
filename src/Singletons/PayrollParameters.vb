' Carries a set of payroll values between callers as plain settable properties, plus a
' DesgloseHoras list of HoursBreakdownItem entries that each pair a Tipo with its Horas and
' Importe. The constructor gives every property except DesgloseHoras a starting value. A fresh
' instance therefore reads as zeros, an empty ConceptoPrestacion and IsMaximoReached False.
Namespace Singletons
Public NotInheritable Class PayrollParameters
    Public Sub New()
        ' vbNullString is a Nothing string, and converting it to Int32 or Double yields 0, so each
        ' numeric property starts at zero rather than throwing.
        MaximoDiario = vbNullString
        MaximoSemana = vbNullString
        PorcExentoISR = vbNullString
        MaximoExentoISR = vbNullString
        HorasAcumuladas = vbNullString
        SalarioDiario = vbNullString
        SalarioZona = vbNullString
        UMA = vbNullString
        HorasJornada = vbNullString
        ImporteExentoISR = vbNullString
        ImporteGravadoISR = vbNullString
        ImporteDoble = vbNullString
        ImporteTriple = vbNullString
        ' An empty string rather than Nothing, so string members can be called on it without a
        ' null check.
        ConceptoPrestacion = ""
        ImporteExentoISRAcumulado = vbNullString
        IsMaximoReached = False
        HorasExtras = vbNullString
    End Sub

    Public Property MaximoDiario() As System.Int32
    Public Property MaximoSemana() As System.Int32
    Public Property PorcExentoISR() As System.Double
    Public Property MaximoExentoISR() As System.Double
    Public Property HorasAcumuladas() As System.Double
    Public Property SalarioDiario() As System.Double
    Public Property SalarioZona() As System.Double
    Public Property UMA() As System.Double
    Public Property HorasJornada() As System.Double
    Public Property ImporteExentoISR() As System.Double
    Public Property ImporteGravadoISR() As System.Double
    Public Property ImporteDoble() As System.Double
    Public Property ImporteTriple() As System.Double
    Public Property ConceptoPrestacion() As System.String
    Public Property ImporteExentoISRAcumulado() As System.Double
    Public Property IsMaximoReached() As System.Boolean
    Public Property HorasExtras() As System.Double
    Public Property DesgloseHoras() As List(Of HoursBreakdownItem)
        Get
            Return m_DesgloseHoras
        End Get
        Set(ByVal value As List(Of HoursBreakdownItem))
            m_DesgloseHoras = value
        End Set
    End Property
    ''' <summary>
    ''' The constructor does not set this field, so DesgloseHoras is Nothing until a caller assigns
    ''' a list.
    ''' </summary>
    Private m_DesgloseHoras As List(Of HoursBreakdownItem)

    Public NotInheritable Class HoursBreakdownItem
        Sub New()

        End Sub

        Public Property Tipo() As System.String
        Public Property Horas() As System.Int32
        Public Property Importe() As System.Double
    End Class

End Class
End Namespace
