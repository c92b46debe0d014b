Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RechargeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TiposPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RecargasPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TelcelBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IusacelBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MovistarBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents UnefonBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents AttBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RecargasProductosPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RecargarBinding As System.Windows.Forms.BindingSource
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RecargasNumeroTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numero2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numero1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServiciosReferenciaPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServicioRefTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServicioMontoTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ServiciosPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CfeLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TelmexBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents DishBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TelcelServiciosBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IzziBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TotalplayBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents CablemasBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MegacableBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SkyBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MasServiciosBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Espere1 As System.Windows.Forms.Label
    Friend WithEvents Espere2 As System.Windows.Forms.Label
    Friend WithEvents OtrasCompañiasBtn As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
