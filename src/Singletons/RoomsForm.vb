Namespace Singletons
Partial Public NotInheritable Class RoomsForm

    ''' <summary>
    ''' Handlers are attached here with AddHandler rather than Handles clauses, so each new instance
    ''' wires its own controls exactly once, when it is constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Attached after InitializeComponent, which creates these controls; before that call they
        ' are Nothing and AddHandler would throw.
        AddHandler Me.Load, AddressOf RoomsForm_Load
        AddHandler GridView4.DoubleClick, AddressOf GridView4_DoubleClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    Private Sub RoomsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Runs when the form loads, so CargarTablas receives the form itself together with both
        ' the HOT_Rooms and HOT_RoomsAudit tables of DS_HOTEL.
        CargarTablas(Me, DS_HOTEL.HOT_Rooms, DS_HOTEL.HOT_RoomsAudit)
    End Sub

    ''' <summary>
    ''' With an empty body, a double-click on GridView4 runs no code of this form beyond the grid's
    ''' own behaviour.
    ''' </summary>
    Private Sub GridView4_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The six bar-button handlers share this DevExpress ItemClick signature and have empty bodies,
    ''' so clicking them changes nothing here.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
