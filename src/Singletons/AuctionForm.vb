Imports DevExpress.Data.Filtering

Namespace Singletons
Public NotInheritable Class AuctionForm

    ''' <summary>
    ''' Stays Nothing until a caller assigns it; there is no initializer.
    ''' </summary>
    Public Property OpenedSubastas As List(Of Integer)
    Private SubastasForm As HistoryTracker

    ''' <summary>
    ''' Both filter dates hold Date.MinValue until something assigns them.
    ''' </summary>
    Private FechaInicioFiltro As Date
    Private FechaFinFiltro As Date


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.Load, AddressOf AuctionForm_Load
        ' These handlers are wired here, after InitializeComponent has created the controls. They
        ' use AddHandler rather than a Handles clause, so adding Handles to any of them would make
        ' it fire twice.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick

    End Sub


End Class
End Namespace
