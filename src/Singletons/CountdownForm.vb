Imports DevExpress.XtraEditors
Imports DevExpress.XtraGauges.Win.Gauges.Digital

Namespace Singletons
Public NotInheritable Class CountdownForm
    Delegate Sub SecondsChangedHandler(ByVal Segundos As Integer)
    Public Event SecondsChanged As SecondsChangedHandler

    ''' <summary>
    ''' The starting count comes from a shared constant.
    ''' </summary>
    Property Segundos As Integer = PrimaryResource.GetConstant(564964)

    Property LastDate As Date

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.Load, AddressOf CountdownForm_Load
        ' Attached after InitializeComponent, which creates Timer1 and SimpleButton1; before that
        ' call they are Nothing.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler Timer1.Tick, AddressOf Timer1_Tick

    End Sub

    ''' <summary>
    ''' The count starts on opening, from Segundos.
    ''' </summary>
    Private Sub CountdownForm_Load(sender As Object, e As EventArgs)
        LastDate = Date.Now
        digitalGauge3.Text = CStr(Segundos)
        Timer1.Start()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Each second takes one off the count, shows it and tells the listeners; at zero the count
    ''' stops.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
        If Segundos > 0 Then Segundos -= 1
        LastDate = Date.Now
        digitalGauge3.Text = CStr(Segundos)
        RaiseEvent SecondsChanged(Segundos)
        If Segundos = 0 Then Timer1.Stop()
    End Sub

End Class
End Namespace
