' Form holding caller-set IDs, product, reference and amount values, which closes itself when
' Escape is pressed.
Namespace Singletons
    Public NotInheritable Class RechargeForm

        Public Property IDDocumento As Integer
        Public Property NumSuc As Integer
        Public Property IDCliente As Integer
        Public Property IDProducto As String = ""
        Public Property Referencia As String = ""
        Public Property Monto As Double

        Dim strcon As String = ""

        ''' <summary>
        ''' Starts at 0, which matches neither RechargeMode member until a value is assigned.
        ''' </summary>
        Dim modoRecarga As RechargeMode

        Dim ds As New DataSet

        Public Sub New()

            ' Llamada necesaria para el Diseñador.
            InitializeComponent()

        End Sub

        ''' <summary>
        ''' Escape closes the form but still falls through to the base handler, whose result is
        ''' returned for every key.
        ''' </summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
            Select Case keyData
                Case Keys.Escape

                    Me.Close()

            End Select
            Return MyBase.ProcessDialogKey(keyData)

        End Function

        Public Enum RechargeMode As Integer
            Standard = 1
            Tab = 2
        End Enum
    End Class

End Namespace
