' Form that keeps a scale reader together with the read weight, the expected unit and decimal
' count, and the factors that turn pounds and ounces into kilograms.
Namespace Singletons
Public NotInheritable Class WeightForm
    Property Bascula As New ScaleReader
    Property Peso As Double = 0
    Property ShowPrintButton As Boolean = False
    Property UnidadEsperada As String = "kg"
    Property Decimales As Integer = 3
    ''' <summary>
    ''' Kilograms per ounce, taken as the pound factor divided by 16 because a pound holds 16
    ''' ounces; 16 ounces times this gives the pound's 0.4536 kg.
    ''' </summary>
    Property OnzaKilo As Double = 0.453592370449856 / 16
    Property LibraKilo As Double = 0.453592370449856

    ''' <summary>
    ''' This field initializer runs before InitializeComponent, so FormContext receives the form
    ''' before its controls exist.
    ''' </summary>
    Private GrView As New FormContext(Me)

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.Load, AddressOf WeightForm_Load
        AddHandler Me.FormClosing, AddressOf WeightForm_FormClosing
        AddHandler Me.Closing, AddressOf WeightForm_Closing
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
    End Sub

    Private Sub WeightForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub WeightForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub WeightForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
