' Hosts a ribbon form whose BarButtonItem1 adds a blank row to GridView1 and whose row-focus
' handler reads the focused row of that grid. A focus change only gets as far as fetching the
' DataRow when the grid has a focused column and a ProductoEdit cell value that is not Nothing.
' The nested ProductRecord type groups a product identifier, its DataRow and a TasaIVA value that
' starts as DBNull.
Namespace Singletons
Public NotInheritable Class AccountingRibbonForm2
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Defaults to an empty string, so reads made before any assignment never return Nothing.
    ''' </summary>
    Public Property CajaChicaActual As String = ""
    Private Sub AccountingRibbonForm2_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Public Sub NuevoToolStripButton_Click(sender As Object)

    End Sub
    Public Sub LlenarProductos()


    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' AddNewRow puts GridView1 on its new-item row, so the FocusedRowChanged handler below can
        ' run right after this click.
        Me.GridView1.AddNewRow()

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to GridView1. It runs on every focus move, whether
    ''' the user moves focus or code such as AddNewRow does.
    ''' </summary>
    Public Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' With no focused column there is no cell to read, so the handler returns before touching
        ' any row.
        If GridView1.FocusedColumn Is Nothing Then
            Exit Sub
        End If
        ' Only a cell value of Nothing stops here. DBNull or an empty string passes this check and
        ' goes on to GetDataRow.
        If GridView1.GetFocusedRowCellValue("ProductoEdit") Is Nothing Then
            Exit Sub
        End If
        ' GetDataRow returns Nothing when the view's source is not a DataTable or DataView, or
        ' when the handle is not a data row, so dr may be Nothing.
        Dim dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)


    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick

    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick

    End Sub


    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick

    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick

    End Sub

    Private Sub RepositoryItemButtonEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RepositoryItemButtonEdit1.KeyPress

    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick

    End Sub

    Private Sub TasaIVAEdit_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TasaIVAEdit.ButtonPressed

    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick

    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem19.ItemClick
    End Sub

    ''' <summary>
    ''' IDProducto defaults to an empty string and Row holds the backing DataRow. TasaIVA starts as
    ''' DBNull.Value, so when no rate was set it can be written into a DataRow column unchanged.
    ''' </summary>
    Public NotInheritable Class ProductRecord

        Public Property IDProducto As String = ""
        Public Property Row As DataRow
        Public Property TasaIVA() As Object = DBNull.Value
    End Class

End Class
End Namespace
