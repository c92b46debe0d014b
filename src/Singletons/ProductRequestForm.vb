Namespace Singletons
Public NotInheritable Class ProductRequestForm
    Private historial As HistoryTracker

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the buttons. Adding the same handler
        ' again would make the action run twice per click.
        AddHandler Me.Load, AddressOf ProductRequestForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub

    Public Property NumSucSelected As Integer
    Public Property IDDocumentoGenerado As Integer
    Public Property FiltroVisualizacion As String
    Public Property FiltroGeneracion As String
    Public Property DiasPedido As String
End Class
End Namespace
