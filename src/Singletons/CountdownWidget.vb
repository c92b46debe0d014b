Namespace Singletons
Partial Public NotInheritable Class CountdownWidget
    Private WithEvents Cronometro As New System.Windows.Forms.Timer
    Public Property Label As DevExpress.XtraEditors.LabelControl
    Public Property Segundos As Integer = 0
    Public Property ColorNuevo As New Color
    ''' <summary>
    ''' These intervals are read once at construction, so an existing widget keeps these values.
    ''' </summary>
    Private IntervaloVerde As Integer = TiempoAntesParpadeoVerdeARojo
    Private IntervaloAmarillo As Integer = TiempoAntesParpadeoRojoAAmarillo
    Private IntervaloRojo As Integer = TiempoAntesParpadeoAmarilloARojo

    Public Sub New()
        ' ManejarCambioColor runs on the UI thread because this is a Windows Forms timer.
        AddHandler Cronometro.Tick, AddressOf ManejarCambioColor
    End Sub

End Class
End Namespace
