' A DevExpress ribbon window whose constructor builds its designer controls, reads its font and
' offline flag from application settings and clears its caption. It then runs Inicio and attaches
' handlers for closing, loading, clicks on the ribbon, a dock panel and three bar buttons, and two
' timer events. Inicio is both called directly here and attached to Load, so it runs once during
' construction and again when the form loads.
Imports DevExpress.XtraBars.Ribbon

Namespace Singletons
Public NotInheritable Class AttendanceMainForm
    Inherits RibbonForm
    Private WithEvents MyTimer As System.Timers.Timer
    Public Property IDEmpleado As Integer
    Public Property NombreCompleto As String
    Public Property IsOffline As Boolean
    Public Property HoraServer As DateTime

    Friend _onStateChanged As Action(Of AttendanceSession.ReaderEventArgs, Object)

    Dim fSubMenu As AttendanceSession

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Establecer el tamaño de la fuente original
        MyTimer = New Timers.Timer
        Font = My.Settings.fuente
        Text = ""
        IsOffline = My.Settings.Property_Is_OFFLINE
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Inicio()

        ' Handlers are attached only after InitializeComponent, since the controls they bind to
        ' exist only from that point.
        AddHandler FormClosing, AddressOf AttendanceMainForm_FormClosing
        AddHandler Load, AddressOf Inicio
        AddHandler RibbonControl.Click, AddressOf RibbonControl_Click
        AddHandler DockPanel2.Click, AddressOf DockPanel2_Click
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler MyTimer.Elapsed, AddressOf MyTimer_Elapsed
    End Sub

    Private Sub AttendanceMainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub Inicio()
    End Sub

    Private Sub RibbonControl_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub DockPanel2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub MyTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
    End Sub

End Class
End Namespace
