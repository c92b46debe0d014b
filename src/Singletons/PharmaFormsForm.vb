' Form that tracks which row of GridView1 is selected and lets two toolbar buttons switch
' GridView1 and GridView2 between editable and read-only. It also opens screen help when the
' pressed key equals a constant read from PrimaryResource.
Namespace Singletons
Public Class PharmaFormsForm
    Property IDFormaSelected As Integer

    ''' <summary>
    ''' Uses the first selected row rather than the focused handle; with no selection,
    ''' IDFormaSelected keeps its previous value.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Dim selectedRows() As Integer = GridView1.GetSelectedRows()

        If selectedRows.Length = 0 Then
            Return
        End If

        ' Get the data source
        Dim dt As DataTable = GridView1.GridControl.DataSource

        ' Get the selected row index
        Dim rowIndex As Integer = selectedRows(0)

        ' Get the selected row data
        Dim rowData As DataRow = GridView1.GetDataRow(rowIndex)

        ' The IDForma cell is implicitly converted to Integer, so the grid's data must carry that
        ' column.
        IDFormaSelected = rowData("IDForma")
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Editable and ReadOnly are set together so both grids unlock consistently.
        Me.GridView1.OptionsBehavior.Editable = True
        Me.GridView1.OptionsBehavior.ReadOnly = False

        Me.GridView2.OptionsBehavior.Editable = True
        Me.GridView2.OptionsBehavior.ReadOnly = False
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Mirror of the unlock handler, restoring both grids to read-only.
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True

        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

    End Sub

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Dim pressedKey As Keys = keyData
        ' keyData includes modifier bits, so a combination like Ctrl plus the key never matches a
        ' bare key code.
        If CInt(pressedKey) = PrimaryResource.GetConstant(650216) Then
            ScreenHelp.OpenHelp(Me)
        End If
        ' Base handling runs even after help opens, so the key is still processed normally.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
End Namespace
