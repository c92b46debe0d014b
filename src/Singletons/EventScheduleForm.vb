Namespace Singletons
''' <summary>
''' Declared NotInheritable, so the form's behaviour can be changed only in this class, never in a
''' subclass.
''' </summary>
Public NotInheritable Class EventScheduleForm

    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Public Sub New()
        ' The RibbonForm base is constructed before InitializeComponent adds the controls to it.
        MyBase.New()
        InitializeComponent()

        ' Handlers are attached after InitializeComponent because the controls and DS_Eventos are
        ' created there and are Nothing before it.
        AddHandler Me.Load, AddressOf EventScheduleForm_Load
        ' Visual Basic's relaxed delegate conversion lets a handler whose parameter is plain
        ' EventArgs attach to this scheduler event; its specific argument fields are reachable
        ' only by casting e.
        AddHandler SchedulerControl1.EditAppointmentFormShowing, AddressOf SchedulerControl1_EditAppointmentFormShowing
        AddHandler DS_Eventos.Initialized, AddressOf DS_Eventos_Initialized
        ' Each bar button gets its own AddHandler here, so a new button needs its own line.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

    Private Sub EventScheduleForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub SchedulerControl1_EditAppointmentFormShowing(sender As Object, e As EventArgs)
    End Sub

    Private Sub DS_Eventos_Initialized(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
