Imports DevExpress.Data.Filtering

Namespace Singletons
''' <summary>
''' A form that lists auctions and opens them for editing. The constructor wires all of its event
''' handlers with AddHandler: the Load event, sixteen toolbar item clicks, and double-clicks on two
''' grid views. Double-clicking a row in GridView2 reads that row's IDSubasta column and opens a new
''' AuctionEditorForm for it. The new editor gets a reference back to this form and shares this
''' form's MDI parent. The form also holds a list of auction IDs, a HistoryTracker and two filter
''' dates, none of which the code shown here reads.
''' </summary>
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


    ''' <summary>
    ''' The Load handler is attached here, so it runs when the form is first shown, not when it is
    ''' constructed.
    ''' </summary>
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


    Private Sub AuctionForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' GetFocusedDataRow returns the DataRow behind the focused grid row. It returns Nothing when
    ''' no data row is focused, for example when a group row has focus or the grid is empty.
    ''' </summary>
    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
        ' The focused auction opens in the editor, which knows this list as its main screen.
        Dim Fila As DataRow = GridView2.GetFocusedDataRow()
        ' Without this guard, a double-click on an empty grid or a group row would fail with a
        ' NullReferenceException on the column lookup below.
        If Fila Is Nothing Then Exit Sub
        ' The object initializer sets every property before Show, so the editor's own Load code
        ' can already read them. For example, a row whose IDSubasta is 42 opens the editor with
        ' IDSubasta = 42. A DBNull in that column makes CInt throw. If this form has no MdiParent,
        ' Nothing is passed on and the editor opens as a separate top-level window.
        Dim Editor As New AuctionEditorForm With {.IDSubasta = CInt(Fila("IDSubasta")), .FARM_SubastasMain = Me, .MdiParent = Me.MdiParent}
        ' Show is modeless and returns at once. Each double-click builds a new editor without
        ' consulting OpenedSubastas, so the same auction can be opened in several windows.
        Editor.Show()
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

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This handler is wired apart from GridView2's handler and does not open an editor.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
