' A form whose toolbar buttons open the Tasa dialog modally in one of three modes, and which
' empties the shared SYSAVIA_RRHH.RRHHTablasImpuestos table when it loses focus or closes. Each
' button sets Tasa.TipoTasa before calling ShowDialog.
Imports System.ServiceModel
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Utilidades.EnumsRecursos
Imports Utilidades
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Ribbon

Namespace Singletons
Public NotInheritable Class TaxTableForm
    Dim CadenaSql As String = SecondaryResource.GetString2(3212718)
    Public Property TipoTabla As Integer = PrimaryResource.GetConstant(1287068)
    Public Property CurrentRow As DataRow
    ''' <summary>
    ''' True only when the looked-up constant is nonzero.
    ''' </summary>
    Public Property IsActive As Boolean = PrimaryResource.GetConstant(1287072) <> 0

    Sub New()
        InitializeComponent()
    End Sub

    Private Sub TaxTableForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing here as well as on Deactivate empties the table on both ways out of the form.
        SYSAVIA_RRHH.RRHHTablasImpuestos.Clear()
    End Sub

#Region "Eventos Barra de Herramientas"

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Button numbers and modes do not match: button 1 gives mode 1, button 3 gives mode 2, and
        ' button 2 gives mode 3.
        Tasa.TipoTasa = 1
        Tasa.ShowDialog()
    End Sub

    ''' <summary>
    ''' A modal dialog opened from this form takes focus and raises Deactivate, so showing Tasa also
    ''' empties the table.
    ''' </summary>
    Private Sub TaxTableForm_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        SYSAVIA_RRHH.RRHHTablasImpuestos.Clear()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Tasa.TipoTasa = 3
        Tasa.ShowDialog()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Tasa.TipoTasa = 2
        Tasa.ShowDialog()
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
    End Sub

#End Region

End Class
End Namespace
