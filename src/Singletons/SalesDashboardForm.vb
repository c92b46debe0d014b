Namespace Singletons
''' <summary>
''' The designer half of this partial class supplies the RibbonForm base and the controls wired
''' below.
''' </summary>
Public NotInheritable Class SalesDashboardForm
    Private tracker As HistoryTracker

    ''' <summary>
    ''' Wires every event this form reacts to, once per instance. AddHandler appends rather than
    ''' replaces, so repeating any of these lines would make that handler run twice per event.
    ''' Several methods serve more than one source, so this list is the only place that shows which
    ''' controls reach which handler.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Load, AddressOf SalesDashboardForm_Load
        ' These controls are created inside InitializeComponent, so subscribing before that call
        ' would fail on Nothing.
        AddHandler RibbonControl.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged
        ' Any click on the ribbon surface runs the same handler as BarButtonItem19.
        AddHandler RibbonControl.Click, AddressOf BarButtonItem19_ItemClick
        ' Changes of the active docking panel reach DockManager1_ActivePanelChanged, which takes
        ' only base EventArgs.
        AddHandler DockManager1.ActivePanelChanged, AddressOf DockManager1_ActivePanelChanged
        ' The BarButtonItem1 ribbon command and the BuscarTodosBtn button further down share one
        ' handler, so editing BuscarTodosBtn_Click changes both.
        AddHandler BarButtonItem1.ItemClick, AddressOf BuscarTodosBtn_Click
        ' Shared handlers like this one get a different sender and event args from each source
        ' (bar item, grid view or form), so they must not assume either's type.
        AddHandler BarButtonItem2.ItemClick, AddressOf GridClientes_DoubleClick
        ' Key presses in the customer search editor reach a handler whose KeyEventArgs carries the
        ' pressed key.
        AddHandler BuscarClienteEdit.KeyDown, AddressOf BuscarClienteEdit_KeyDown
        ' The on-form search button and BarButtonItem3 below both run BuscarClienteBtn_Click.
        AddHandler BuscarClienteBtn.Click, AddressOf BuscarClienteBtn_Click
        ' This double-click shares GridClientes_DoubleClick with BarButtonItem2 above.
        AddHandler GridClientes.DoubleClick, AddressOf GridClientes_DoubleClick
        ' Double-click and focused-row change on GridCotizaciones go to two separate handlers, so
        ' moving the focus does not trigger the double-click logic.
        AddHandler GridCotizaciones.DoubleClick, AddressOf GridCotizaciones_DoubleClick
        AddHandler GridCotizaciones.FocusedRowChanged, AddressOf GridCotizaciones_FocusedRowChanged
        AddHandler BarButtonItem3.ItemClick, AddressOf BuscarClienteBtn_Click
        ' Button 6 runs the Load handler again, so that code runs on every click as well as at
        ' first display.
        AddHandler BarButtonItem6.ItemClick, AddressOf SalesDashboardForm_Load
        ' BarButtonItem7 reuses the ribbon page-change handler, so that handler also runs on a
        ' button click while the page stays the same.
        AddHandler BarButtonItem7.ItemClick, AddressOf RibbonControl_SelectedPageChanged
        ' Clicking the Dock_Pedidos panel runs the same handler as BarButtonItem18, which is
        ' attached below.
        AddHandler Dock_Pedidos.Click, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        ' Double-clicking an order row, BarButtonItem13 and BarButtonItem12 all run one handler.
        AddHandler GridPedidos.DoubleClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        ' SelectionChanged fires on each change to the GridDetalleCompras selection, not only on a
        ' focus move.
        AddHandler GridDetalleCompras.SelectionChanged, AddressOf GridDetalleCompras_SelectionChanged
        AddHandler BuscarTodosBtn.Click, AddressOf BuscarTodosBtn_Click
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        ' BarButtonItem17 is the one ribbon item here whose handler is not named after it; it runs
        ' ClearHorizontal_ItemClick.
        AddHandler BarButtonItem17.ItemClick, AddressOf ClearHorizontal_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        ' From here to the end, each bar item has its own handler named after it, which takes
        ' ItemClickEventArgs whose Item is the clicked item.
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
    End Sub
    ''' <summary>
    ''' Typed with base EventArgs so one signature can serve both the form's Load event and
    ''' BarButtonItem6's ItemClick.
    ''' </summary>
    Private Sub SalesDashboardForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Reached by ribbon page changes and by BarButtonItem7 clicks; on a click, e is that item's
    ''' ItemClickEventArgs passed as EventArgs.
    ''' </summary>
    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Reached by BarButtonItem19 clicks and by any click on the ribbon control itself.
    ''' </summary>
    Private Sub BarButtonItem19_ItemClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub DockManager1_ActivePanelChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Reached by both BarButtonItem1 and the BuscarTodosBtn button.
    ''' </summary>
    Private Sub BuscarTodosBtn_Click(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Reached by double-clicks on GridClientes and by BarButtonItem2.
    ''' </summary>
    Private Sub GridClientes_DoubleClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Only the customer search editor reaches this handler.
    ''' </summary>
    Private Sub BuscarClienteEdit_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    ''' <summary>
    ''' Reached by the BuscarClienteBtn button and by BarButtonItem3.
    ''' </summary>
    Private Sub BuscarClienteBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridCotizaciones_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' e gives the handles of both the previously focused row and the newly focused row of
    ''' GridCotizaciones.
    ''' </summary>
    Private Sub GridCotizaciones_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Reached by BarButtonItem18 clicks and by clicks on the Dock_Pedidos panel.
    ''' </summary>
    Private Sub BarButtonItem18_ItemClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Declared with base EventArgs so the same signature accepts the GridPedidos DoubleClick and
    ''' the ItemClick of BarButtonItem12 and BarButtonItem13.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' e reports what kind of selection change happened on GridDetalleCompras and which row it
    ''' concerns.
    ''' </summary>
    Private Sub GridDetalleCompras_SelectionChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.SelectionChangedEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Only BarButtonItem17 reaches this handler.
    ''' </summary>
    Private Sub ClearHorizontal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Only BarButtonItem36 reaches this handler, the last subscription made in the constructor.
    ''' </summary>
    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
