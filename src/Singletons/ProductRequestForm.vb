Namespace Singletons
''' <summary>
''' A sealed form whose constructor builds its controls, then attaches one Load handler and a
''' separate ItemClick handler to each of six bar buttons. Five public auto-properties carry integer
''' and string values that callers can set or read.
''' </summary>
Public NotInheritable Class ProductRequestForm
    Private historial As HistoryTracker

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the buttons. Adding the same handler
        ' again would make the action run twice per click.
        AddHandler Me.Load, AddressOf ProductRequestForm_Load
        ' Buttons and handlers are paired one-to-one by name, so clicks on BarButtonItem1 reach
        ' only BarButtonItem1_ItemClick.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub

    ''' <summary>
    ''' These auto-properties do no checks: the Integer ones start at 0 and the String ones at
    ''' Nothing, so anything that reads them must handle values that were never set.
    ''' </summary>
    Public Property NumSucSelected As Integer
    Public Property IDDocumentoGenerado As Integer
    Public Property FiltroVisualizacion As String
    Public Property FiltroGeneracion As String
    Public Property DiasPedido As String

    Private Sub ProductRequestForm_Load(sender As Object, e As EventArgs)
    End Sub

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
End Class
End Namespace
