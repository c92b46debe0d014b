Namespace Singletons
Public NotInheritable Class SystemMenuForm
    ''' <summary>
    ''' The tile grid and its binding source exist only after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A tile opens the screen that its row's FormName names (a class of namespace Singletons) in
    ''' this menu's window, or the preview of the report it names. A screen whose class is not part
    ''' of the program yet gives a message.
    ''' </summary>
    Private Sub TileView1_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemClick
        Dim Fila = CType(TileView1.GetDataRow(e.Item.RowHandle), ElraDor.EJECUVITO_DS.SystemMenuRow)
        Dim Tipo = GetType(SystemMenuForm).Assembly.GetType("Singletons." & Fila.FormName)
        If Tipo Is Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0}: esta pantalla aún no forma parte del programa.", Fila.FormName), Fila.MenuCaption)
            Exit Sub
        End If
        Try
            ' A screen whose constructor takes only optional parameters is built with their defaults.
            Dim Objeto = Activator.CreateInstance(Tipo, Reflection.BindingFlags.OptionalParamBinding Or Reflection.BindingFlags.CreateInstance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance, Nothing, Nothing, Nothing)
            ' A report row shows the report's preview; any other row is a screen.
            If TypeOf Objeto Is DevExpress.XtraReports.UI.XtraReport Then
                CType(Objeto, DevExpress.XtraReports.UI.XtraReport).ShowPreview()
                Exit Sub
            End If
            Dim Pantalla = CType(Objeto, Form)
            If Not Pantalla.IsMdiContainer Then Pantalla.MdiParent = MdiParent
            Pantalla.Show()
        Catch ex As Exception
            Dim Err = If(TypeOf ex Is Reflection.TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
            Dim Dialogo As New ErrorDialog With {._message = Err.Message, ._details = Err.ToString(), ._exception = Err}
            Dialogo.ShowDialog(Me)
        End Try
    End Sub
End Class
End Namespace
