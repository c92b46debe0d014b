' Lets the user pick a tile: clicking one stores that row's IDSubProducto cell in
' IDSubProductoClicked and closes the form, while SimpleButton1 closes it without setting the
' value.
Imports DevExpress.XtraGrid.Views.Tile

Namespace Singletons
Public NotInheritable Class ProductTileForm

    Property IDSubProductoClicked As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub TileView1_ItemClick(sender As Object, e As TileViewItemClickEventArgs) Handles TileView1.ItemClick

        Try
            IDSubProductoClicked = Me.TileView1.GetRowCellValue(e.Item.RowHandle, Me.IDSubProducto)
            Me.Close()
        Catch ex As Exception
            ' Close is skipped on failure, so the form stays open.
            MessageBox.Show(ex.Message)
        End Try


    End Sub


End Class
End Namespace
