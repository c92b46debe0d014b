Namespace Singletons
Public NotInheritable Class ChatForm

    Private WithEvents Chat As ElraDor.ChatClientCLS
    Public Property MantenerAbierto As Boolean = False
    ''' <summary>
    ''' By default visual alerts are on and sound alerts are off.
    ''' </summary>
    Public Property ShowAlertas As Boolean = True
    Public Property HearAlertas As Boolean = False
    Public Property CommandFromUser As String = ""
    Public Property UsuariosActuales As Integer = 0

    ' Timer para reconexión automática
    Private WithEvents ReconectarTimer As New Timers.Timer()

    ''' <summary>
    ''' Handlers are attached here rather than with Handles clauses. Adding Handles to any of them
    ''' as well would make it run twice per event.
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
        ' MarcarLeidoTimer is a Windows Forms timer, so Tick runs on the UI thread.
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
        ' System.Timers.Timer raises Elapsed on a thread-pool thread when no SynchronizingObject
        ' is set, so this handler must marshal any control access to the UI thread.
        AddHandler ReconectarTimer.Elapsed, AddressOf ReconectarTimer_Elapsed
    End Sub

#Region " Chat Conexion"

    ' Variable para controlar el último IDUsuario enviado
    Public Property LastIDUserCommand As String = ""

#End Region

End Class
End Namespace
