' Maintains commission schemes and their detail rows in the Reportes dataset, edited through two
' binding sources and written by two table adapters. Toolbar buttons add scheme or detail rows,
' remove the current scheme, reload both tables or save. Saving refuses when GridView2 reports
' column errors. Otherwise it commits pending edits, writes schemes before details, reloads both
' tables and moves GridView1 to its last visible row.
Imports ElraDor

Namespace Singletons
Public NotInheritable Class CommissionsForm
    Dim m As HistoryTracker
    Public Property IDComisionOpened As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CommissionsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GridView1_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow

    End Sub

#Region "Nueva, Eliminar, Guardar, Cerrar form"

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Only GridView2's column errors block the save; when any are present, nothing is
        ' committed or written.
        If GridView2.HasColumnErrors Then
            MsgBox("No es posible guardar porque existen errores de validación.")
            Exit Sub
        End If

        ' Commits the scheme and detail rows still being edited so the adapters write them.
        Me.ComisionesBindingSource.EndEdit()
        Me.ComisionesDetalleBindingSource.EndEdit()

        Try
            ' If the detail update then fails, the scheme changes stay written, the reload and row
            ' move are skipped, and only the error message shows.
            Me.ComisionesTableAdapter1.Update(Me.Reportes.Comisiones)
            Me.ComisionesDetalleTableAdapter1.Update(Me.Reportes.Comisiones_Detalle)
            bindComisiones()
            GridView1.MoveLastVisible()
        Catch ex As Exception
            MsgBox("Ocurrió el siguiente error: " & ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Me.Close()
    End Sub

#End Region

#Region "Métodos"

#Region "Bindings"
    ''' <summary>
    ''' Reloads the commission schemes and their detail rows through the form's adapters.
    ''' </summary>
    Private Sub bindComisiones()
        ' Details are cleared before the schemes and filled after them, so the dataset never holds
        ' detail rows while the scheme table is empty.
        Me.Reportes.Comisiones_Detalle.Clear()
        Me.Reportes.Comisiones.Clear()
        Me.ComisionesTableAdapter1.Adapter.Fill(Me.Reportes.Comisiones)
        Me.ComisionesDetalleTableAdapter1.Adapter.Fill(Me.Reportes.Comisiones_Detalle)
    End Sub
#End Region

#End Region

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        bindComisiones()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            ComisionesDetalleBindingSource.AddNew()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            ComisionesBindingSource.AddNew()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' The removal stays in the bound data until the save button runs the adapters.
        ComisionesBindingSource.RemoveCurrent()
    End Sub
End Class
End Namespace
