Imports DevExpress.XtraBars.Ribbon

Namespace Singletons
Partial Public NotInheritable Class HotelPlanEditorForm
    ''' <summary>
    ''' Holds the DataRow behind GridView1's focused row and is replaced on every focus change; it
    ''' is Nothing when the focused row is a group row or no row is focused, so readers must check
    ''' before using it.
    ''' </summary>
    Public Property drSelected As DataRow
    Public Property IDPlan As Int32

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because that is where the grids, views
    ''' and bar items are created; attaching earlier would hit Nothing fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.FormClosing, AddressOf TarifasXPlanes_FormClosing
        AddHandler Me.Load, AddressOf TarifasXPlanes_Load
        ' Keeps drSelected in step with GridView1's focus, so any code that reads drSelected sees
        ' the row the user last moved to.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' Both ValidateRow handlers take plain EventArgs, which Visual Basic's relaxed delegate
        ' binding accepts, so reading or setting row validity there would need a cast to the
        ' DevExpress argument type.
        AddHandler GridView2.ValidateRow, AddressOf GridView2_ValidateRow
        AddHandler GridView2.FocusedRowChanged, AddressOf GridView2_FocusedRowChanged
        AddHandler GridView3.ValidateRow, AddressOf GridView3_ValidateRow
        ' A handler on a repository item fires for every in-place editor the grid creates from it,
        ' in every row that uses that column editor, not just for one control.
        AddHandler RepositoryItemLookUpEdit1.ButtonClick, AddressOf RepositoryItemLookUpEdit1_ButtonClick
        AddHandler RepositoryItemLookUpEdit2.ButtonClick, AddressOf RepositoryItemLookUpEdit2_ButtonClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub

    ''' <summary>
    ''' WinForms calls this for navigation and dialog keys such as Escape, Enter and Tab before the
    ''' focused control handles them, which lets Escape act even while a grid cell editor has focus.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                ' Escape disposes the form directly instead of closing it; every other key goes on
                ' to the base dialog-key handling.
                Me.Dispose()
        End Select
        ' The Escape case also reaches this line after Dispose, so the base handling runs for
        ' every key, Escape included.
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub TarifasXPlanes_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub TarifasXPlanes_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Load fires once, after the constructor and before the form is first shown, so the grids
        ' already exist when the form and these five DS_HOTEL tables are handed to CargarTablas.
        CargarTablas(Me, DS_HOTEL.HOT_Planes, DS_HOTEL.HOT_Tarifas, DS_HOTEL.HOT_Planes_Tarifas, DS_HOTEL.HOT_Planes_Complementos, DS_HOTEL.Productos)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        ' Reads the row directly from the view, so drSelected follows GridView1's current sorting
        ' and filtering rather than a position in the underlying table.
        drSelected = GridView1.GetFocusedDataRow()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub GridView3_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
