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

    ''' <summary>
    ''' Seconds the label stays green before it turns red, red before yellow, and yellow before
    ''' red again.
    ''' </summary>
    Public Shared Property TiempoAntesParpadeoVerdeARojo As Integer
    Public Shared Property TiempoAntesParpadeoRojoAAmarillo As Integer
    Public Shared Property TiempoAntesParpadeoAmarilloARojo As Integer

    Public Sub New()
        ' ManejarCambioColor runs on the UI thread because this is a Windows Forms timer.
        AddHandler Cronometro.Tick, AddressOf ManejarCambioColor
    End Sub

    ''' <summary>
    ''' Each tick counts one second and gives the label the colour of the interval it falls in.
    ''' </summary>
    Private Sub ManejarCambioColor(sender As Object, e As EventArgs)
        Segundos += 1
        If Segundos <= IntervaloVerde Then
            ColorNuevo = Color.Green
        ElseIf Segundos <= IntervaloVerde + IntervaloAmarillo Then
            ColorNuevo = Color.Red
        ElseIf Segundos <= IntervaloVerde + IntervaloAmarillo + IntervaloRojo Then
            ColorNuevo = Color.Yellow
        Else
            ColorNuevo = Color.Red
        End If
        If Label IsNot Nothing Then Label.ForeColor = ColorNuevo
    End Sub

End Class
End Namespace
