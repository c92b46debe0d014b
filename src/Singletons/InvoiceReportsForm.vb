Imports System.Data.SqlClient
Imports System.Math

Namespace Singletons
''' <summary>
''' Designer-backed ribbon form. It is sealed, so its behaviour changes only through the public
''' properties below and the handlers wired in the constructor.
''' </summary>
Public NotInheritable Class InvoiceReportsForm
    ''' <summary>
    ''' Class-level Dim makes this field Private. It starts as Nothing, so any code that reads it
    ''' must first assign a table or check for Nothing.
    ''' </summary>
    Dim tbl As DataTable
    ''' <summary>
    ''' Also Private because it is declared with Dim. The False initializer matches the Boolean
    ''' default, so the value stays False until some member sets it.
    ''' </summary>
    Dim Editable As Boolean = False
    ''' <summary>
    ''' Starts as an empty list, so callers can add to it without a null check.
    ''' </summary>
    Public Property _XMLSelected As New List(Of String)
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string members such as Trim or Length can
    ''' be used on it before any caller assigns a value.
    ''' </summary>
    Public Property _RFCEmisor As String = ""
    ''' <summary>
    ''' Nothing on an enum is 0, which is not a defined member here, so the default stays distinct
    ''' from Standard until a caller sets it.
    ''' </summary>
    Public Property _Ventana As WindowMode = Nothing

    ''' <summary>
    ''' Nested and Public, so outside code names it as InvoiceReportsForm.WindowMode. With no As
    ''' clause its underlying type is Integer, which is why Nothing converts to 0 for the property
    ''' above.
    ''' </summary>
    Public Enum WindowMode
        ''' <summary>
        ''' Starts at 1, so 0 can only mean the mode was never set.
        ''' </summary>
        Standard = 1
    End Enum

    ''' <summary>
    ''' Each AddHandler below joins one control event to the private method of the matching name,
    ''' and no two lines attach to the same event. Deleting a line still compiles, because unused
    ''' private methods are allowed, but that control's event then runs nothing here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Handlers are attached only after InitializeComponent, because the controls are still
        ' Nothing before it runs. The fields are WithEvents, so adding a Handles clause to any of
        ' these methods as well would make it run twice per event.
        AddHandler GridControl1.DoubleClick, AddressOf GridControl1_DoubleClick
        ' The item numbers are not attached in numeric order. Wiring goes by the name given to
        ' AddressOf, so the order of these lines has no effect on behaviour.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' SelectedPageChanged is raised whenever the selected page changes, including when code
        ' sets the selected page, not only when the user clicks a tab.
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf XtraTabControl1_SelectedPageChanged
        ' The tab control's DoubleClick is a separate event from the grid's, so a double-click on
        ' the tabs never reaches GridControl1_DoubleClick.
        AddHandler XtraTabControl1.DoubleClick, AddressOf XtraTabControl1_DoubleClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        ' The handler declares e As EventArgs, and VB's relaxed delegate conversion lets AddressOf
        ' accept it for this event. To read the focused-row details, the parameter must be changed
        ' to the event's own argument type.
        AddHandler GridView2.FocusedRowChanged, AddressOf GridView2_FocusedRowChanged
        ' This handler is separate from GridView2's, so a focus change in one view never runs the
        ' other view's handler.
        AddHandler GridView3.FocusedRowChanged, AddressOf GridView3_FocusedRowChanged
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        ' The filter event comes from BandedGridView1 itself, so it reports filter changes made in
        ' that view and not in GridView2 or GridView3.
        AddHandler BandedGridView1.ColumnFilterChanged, AddressOf BandedGridView1_ColumnFilterChanged
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        ' Attached to the repository item, so it fires for every in-cell editor created from it,
        ' not for one editor.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        ' These items follow the same pattern as the ones above: one ItemClick event, one handler,
        ' attached once.
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
        AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
        AddHandler BarButtonItem38.ItemClick, AddressOf BarButtonItem38_ItemClick
        AddHandler BarButtonItem39.ItemClick, AddressOf BarButtonItem39_ItemClick
        AddHandler BarButtonItem40.ItemClick, AddressOf BarButtonItem40_ItemClick
        ' Item 14 is attached here, after item 40. As with the rest, its position in the list
        ' changes nothing.
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem41.ItemClick, AddressOf BarButtonItem41_ItemClick
        AddHandler BarButtonItem42.ItemClick, AddressOf BarButtonItem42_ItemClick
        AddHandler BarButtonItem43.ItemClick, AddressOf BarButtonItem43_ItemClick
        AddHandler BarButtonItem44.ItemClick, AddressOf BarButtonItem44_ItemClick
        ' Last handler attached. A new ribbon item needs its own AddHandler line in this
        ' constructor, after InitializeComponent, or its click runs nothing here.
        AddHandler BarButtonItem45.ItemClick, AddressOf BarButtonItem45_ItemClick
    End Sub

    ''' <summary>
    ''' The body is empty, so a double-click on the grid has no effect. The sender is the object
    ''' that raised the event.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Like every ItemClick handler below, the body is empty. If a body needs to know which bar
    ''' item was clicked, e carries that item.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The body is empty. Since e is plain EventArgs, a body here would read the newly selected
    ''' page from the tab control passed as sender.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub XtraTabControl1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Any code added here receives e only as EventArgs. The focused-row data is reachable only
    ''' after the parameter type is widened to the event's own arguments.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The body is empty, like GridView2's handler. Keeping the two apart lets each view react to
    ''' its own focus changes.
    ''' </summary>
    Private Sub GridView3_FocusedRowChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The body is empty. Because e is plain EventArgs, a body would read the current filter from
    ''' the view passed as sender.
    ''' </summary>
    Private Sub BandedGridView1_ColumnFilterChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This runs for every cell editor built from the repository item, so the sender is the editor
    ''' instance that was clicked, not the repository item itself.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The body is empty. Its click is wired in the constructor like the other bar items.
    ''' </summary>
    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem38_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This is the last of the empty ItemClick handlers. None of these methods uses a Handles
    ''' clause, so a new handler only runs once it has a matching AddHandler line in the
    ''' constructor.
    ''' </summary>
    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
