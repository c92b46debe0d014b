' Sealed form that hooks its own Load event, a toolbar item's click and Timbrado's Shown event
' through Handles clauses; none of the three handlers contains statements.
Imports DevExpress.XtraEditors
Imports ElraDor.ERP_Net
Imports DevExpress.XtraEditors.Repository
Imports ElraDor

Namespace Singletons
Public NotInheritable Class ConfigurationForm


    ''' <summary>
    ''' Handles MyBase.Load runs this once, before the form is first displayed.
    ''' </summary>
    Private Sub PreConfiguracionesFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick


    End Sub

    Private Sub Timbrado_Shown(sender As Object, e As EventArgs) Handles Timbrado.Shown

    End Sub
End Class
End Namespace
