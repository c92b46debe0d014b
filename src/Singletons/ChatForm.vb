' Hosts the chat window: the constructor wires every control, timer and form event to handlers
' with AddHandler, and the chat client exists only from Load onward. Load builds the client with a
' reference to this form and connects it. FormClosing disconnects it, and the reconnect timer's
' Elapsed handler calls Conectar again on that same instance. Because Chat stays Nothing until
' Load runs, every later use of it checks for Nothing first.
Namespace Singletons
Public NotInheritable Class ChatForm

    Private WithEvents Chat As ElraDor.ChatClientCLS
    ''' <summary>
    ''' Public settings and state start at these defaults. They are exposed for outside code;
    ''' nothing in this file reads them.
    ''' </summary>
    Public Property MantenerAbierto As Boolean = False
    Public Property ShowAlertas As Boolean = True
    Public Property HearAlertas As Boolean = False
    Public Property CommandFromUser As String = ""
    Public Property UsuariosActuales As Integer = 0

    ' Timer para reconexión automática
    Private WithEvents ReconectarTimer As New Timers.Timer()

    ''' <summary>
    ''' InitializeComponent must run before the AddHandler calls because it creates ButtonEdit1, the
    ''' grid view, the tab control, the bar items and MarcarLeidoTimer. Attaching handlers to those
    ''' controls any earlier would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf ChatForm_Load
        AddHandler Me.FormClosing, AddressOf ChatForm_FormClosing
        AddHandler Me.Shown, AddressOf ChatForm_Shown
        AddHandler ButtonEdit1.ButtonClick, AddressOf ButtonEdit1_ButtonClick
        AddHandler ButtonEdit1.KeyDown, AddressOf ButtonEdit1_KeyDown
        AddHandler AdvBandedGridView2.DoubleClick, AddressOf AdvBandedGridView2_DoubleClick
        AddHandler AdvBandedGridView2.FocusedRowChanged, AddressOf AdvBandedGridView2_FocusedRowChanged
        AddHandler XtraTabControl1.Click, AddressOf XtraTabControl1_Click
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf XtraTabControl1_SelectedPageChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler MarcarLeidoTimer.Tick, AddressOf MarcarLeidoTimer_Tick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler ReconectarTimer.Elapsed, AddressOf ReconectarTimer_Elapsed
    End Sub

#Region " Chat Conexion"

    ' Variable para controlar el último IDUsuario enviado
    Public Property LastIDUserCommand As String = ""

#End Region

    ''' <summary>
    ''' Creates the chat client for this window and connects it to the hub.
    ''' </summary>
    Private Sub ChatForm_Load(sender As Object, e As EventArgs)
        ' The client receives this form instance, so it can reach the form's public members.
        ' Creating it here rather than in the constructor means Chat is Nothing between
        ' construction and Load.
        Chat = New ElraDor.ChatClientCLS(Me)
        Chat.Conectar()
    End Sub

    Private Sub ChatForm_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' The Nothing check covers a form that closes before Load has created the client; in that
        ' case there is nothing to disconnect.
        If Chat IsNot Nothing Then Chat.Desconectar()
    End Sub

    Private Sub ChatForm_Shown(sender As Object, e As EventArgs)
    End Sub

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub ButtonEdit1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub AdvBandedGridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub AdvBandedGridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub MarcarLeidoTimer_Tick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ReconectarTimer_Elapsed(sender As Object, e As Timers.ElapsedEventArgs)
        ' Reconnects the existing client instead of building a new one, so whatever that client
        ' holds carries over. Because Elapsed may fire on a thread-pool thread, Conectar can run
        ' off the UI thread here.
        If Chat IsNot Nothing Then Chat.Conectar()
    End Sub

End Class
End Namespace
