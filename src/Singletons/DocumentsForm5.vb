Namespace Singletons
''' <summary>
''' Declared NotInheritable, so no other form can derive from it; all of its event wiring lives in
''' this constructor.
''' </summary>
Public NotInheritable Class DocumentsForm5

    ''' <summary>
    ''' Every new instance builds its own controls and attaches its own handlers, so the
    ''' subscriptions of two open instances never mix.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, which builds the bar items; AddHandler on an item that
        ' is still Nothing would throw.
        AddHandler Me.Load, AddressOf DocumentsForm5_Load
        ' Wired once here, so adding a Handles clause to any of these methods would run it twice
        ' per click.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' Each button is paired with the handler of the same number; giving a button another
        ' number's handler would send its clicks there instead.
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        ' A button added to the bar needs its own AddHandler line placed after
        ' InitializeComponent, or its clicks reach no handler.
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    Private Sub DocumentsForm5_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Attached only to BarButtonItem1, so e.Item is always that button here.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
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
End Class
End Namespace
