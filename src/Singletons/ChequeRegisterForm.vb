Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports ElraDor.xConexcion

Namespace Singletons
Partial Public Class ChequeRegisterForm
    ' The cheques the form shows.
    Private ReadOnly Property cda As DataTable
        Get
            Return SYSAVIA.CHEQUES
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        AddHandler MyBase.Load, AddressOf LoadCheques
        AddHandler GridControl1.Click, AddressOf GridControl1_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler RepositoryItemLookUpEdit1.ButtonClick, AddressOf RepositoryItemLookUpEdit1_ButtonClick
        ' This button reloads through the same handler as form Load.
        AddHandler BarButtonItem2.ItemClick, AddressOf LoadCheques
    End Sub

    Private Sub countreg_Click(sender As Object, e As EventArgs) Handles BarButtonItem3.ItemClick

        Dim dt As DataTable = cda
        Dim dv As DataView = dt.DefaultView
        ' The filter is set on the table's shared DefaultView and stays applied afterwards. Only
        ' the month and year of Desde are used; Hasta is ignored, and an empty Desde is read as
        ' the default date.
        dv.RowFilter = $"Tipo = '03' and Mes = '" & Month(Desde.EditValue) & "' And Ano = " & Year(Desde.EditValue) & ""

        Dim dtM As DataTable = dv.ToTable()


        Dim vlim = dtM.Rows.Count

        MessageBox.Show("Polizas de Egreso Manual del Mes: " & vlim & "")

    End Sub

    Private Sub countdiario_Click(sender As Object, e As EventArgs) Handles BarButtonItem4.ItemClick

        Dim dt As DataTable = cda
        Dim dv As DataView = dt.DefaultView
        ' This uses the same month filter as the expense count, but with Tipo '01'.
        dv.RowFilter = $"Tipo = '01' and Mes = '" & Month(Desde.EditValue) & "' And Ano = " & Year(Desde.EditValue) & ""

        Dim dtM As DataTable = dv.ToTable()


        Dim vlim = dtM.Rows.Count

        MessageBox.Show("Pólizas de Diario Manual del Mes: " & vlim & "")

    End Sub

    Private Sub LoadCheques(ByVal sender As Object, ByVal e As EventArgs)
        ' The table the grid shows is read again; a missing server shows its error in the caption.
        Try
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM CHEQUES", My.Settings.ValleNexConnectionString)
                SYSAVIA.CHEQUES.Clear()
                Adaptador.Fill(SYSAVIA.CHEQUES)
            End Using
        Catch ex As SqlClient.SqlException
            Me.Text = ex.Message
        End Try
    End Sub

    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
