' Shows the rows of the Documentos table in a grid and routes toolbar clicks to one private action
' routine per button. Cargar fills the table when the form loads and again from the refresh
' button. Moving focus in the grid, or clicking BarButtonItem1, passes the focused row's
' IDDocumento to Seleccionar_Cierre_Provisional. DefaultNumSuc is set from outside the form and
' decides which print routine buttons 16, 19 and 20 call.
Namespace Singletons
Public NotInheritable Class ReceivablesForm
    ''' <summary>
    ''' Read at click time rather than at load, so a change takes effect on the next click. Left at
    ''' its default of 0 it takes the Case Else branches, the same as any value other than 501.
    ''' </summary>
    Public Property DefaultNumSuc As Integer
    Private Sub Documento_Receiving_Shipment_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cargar()

    End Sub

    ''' <summary>
    ''' Repeats the FocusedRowChanged lookup, because that event only fires when focus moves; this
    ''' button re-runs the selection for the row that is already focused.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Does nothing when no row is focused.
        If GridView1.GetFocusedRow() Is Nothing Then Return
        ' The focused row must be a DataRowView, or DirectCast throws. Its IDDocumento value is an
        ' Object that is converted to the Integer parameter on the call, so a null in that column
        ' fails at that conversion.
        Seleccionar_Cierre_Provisional(DirectCast(GridView1.GetFocusedRow(), DataRowView)("IDDocumento"))

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Cargar()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Fires on every focus change, so the detail shown always follows the focused bill. The
        ' handler does nothing when no row is focused.
        If GridView1.GetFocusedRow() Is Nothing Then Return
        Seleccionar_Cierre_Provisional(DirectCast(GridView1.GetFocusedRow(), DataRowView)("IDDocumento"))

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Facturar()

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Cobrar_Cuenta()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Cancelar_Documento()

    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Actualizar_Cancelar()

    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Ver_Solicitud_Factura()

    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ImprimirReceiving()

    End Sub

    ''' <summary>
    ''' Same action as BarButtonItem13.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        ImprimirReceiving()

    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Detalle_Documento()

    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        Traspasar_Documento()

    End Sub

    ''' <summary>
    ''' With DefaultNumSuc = 501 this calls ImprimirReceiving, the routine behind buttons 13 and 14;
    ''' any other value, such as 500, calls ImprimirRecivingNoChina instead.
    ''' </summary>
    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        Select Case DefaultNumSuc

            Case 501
                ImprimirReceiving()
            Case Else
                ImprimirRecivingNoChina()
        End Select


    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        Facturar_Efectivo()


    End Sub

    ''' <summary>
    ''' With 501 this passes 3 to ImprimirRecivingCocina, while BarButtonItem20 passes 4. For any
    ''' other value both buttons call Imprimir and behave the same.
    ''' </summary>
    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem19.ItemClick

        Select Case DefaultNumSuc

            Case 501
                ImprimirRecivingCocina(3)
            Case Else
                Imprimir()
        End Select

    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick

        Select Case DefaultNumSuc

            Case 501
                ImprimirRecivingCocina(4)
            Case Else
                Imprimir()
        End Select

    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        Cobrar_Efectivo()

    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        Facturar_CincoPorciento()

    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        Imprimir_Factura_PDF()
    End Sub

    ''' <summary>
    ''' Same action as BarButtonItem15.
    ''' </summary>
    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        Traspasar_Documento()
    End Sub

    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem31.ItemClick
        Devolver()
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick

        Pasar_Habitacion()
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick
        Liberar_Factura()

    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem35.ItemClick
        Pasar_Pago()
    End Sub

    Private Sub Cargar()
        ' The table the grid shows is read again; a missing server shows its error in the caption.
        Try
            ' The adapter opens and closes its own connection during Fill, and Using disposes it
            ' even when Fill throws.
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM Documentos", My.Settings.ValleNexConnectionString)
                ' Cleared first so that a reload replaces the grid's rows instead of adding the
                ' freshly read rows to those already held.
                SYSAVIA.Documentos.Clear()
                Adaptador.Fill(SYSAVIA.Documentos)
            End Using
        Catch ex As SqlClient.SqlException
            Me.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Called with the focused row's IDDocumento, both from focus changes and from BarButtonItem1.
    ''' </summary>
    Private Sub Seleccionar_Cierre_Provisional(ByVal IDDocumento As Integer)
    End Sub

    Private Sub Facturar()
    End Sub

    Private Sub Cobrar_Cuenta()
    End Sub

    Private Sub Cancelar_Documento()
    End Sub

    Private Sub Actualizar_Cancelar()
    End Sub

    Private Sub Ver_Solicitud_Factura()
    End Sub

    ''' <summary>
    ''' Reached from buttons 13 and 14, and from button 16 when DefaultNumSuc is 501.
    ''' </summary>
    Private Sub ImprimirReceiving()
    End Sub

    Private Sub Detalle_Documento()
    End Sub

    ''' <summary>
    ''' Reached from both BarButtonItem15 and BarButtonItem29.
    ''' </summary>
    Private Sub Traspasar_Documento()
    End Sub

    Private Sub ImprimirRecivingNoChina()
    End Sub

    Private Sub Facturar_Efectivo()
    End Sub

    ''' <summary>
    ''' Copias receives 3 from BarButtonItem19 and 4 from BarButtonItem20, only when DefaultNumSuc
    ''' is 501.
    ''' </summary>
    Private Sub ImprimirRecivingCocina(ByVal Copias As Integer)
    End Sub

    ''' <summary>
    ''' Reached from buttons 19 and 20 whenever DefaultNumSuc is not 501.
    ''' </summary>
    Private Sub Imprimir()
    End Sub

    Private Sub Cobrar_Efectivo()
    End Sub

    Private Sub Facturar_CincoPorciento()
    End Sub

    Private Sub Imprimir_Factura_PDF()
    End Sub

    Private Sub Devolver()
    End Sub

    Private Sub Pasar_Habitacion()
    End Sub

    Private Sub Liberar_Factura()
    End Sub

    Private Sub Pasar_Pago()
    End Sub
End Class
End Namespace
