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

End Class
End Namespace
