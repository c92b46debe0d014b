Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class FarmLinesForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMLineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSalubridad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Sales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Forma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Gramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Sales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Forma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Gramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDLineaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreLineaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_SalesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_FormaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_GramajeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_SalesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_FormaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_GramajeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDSalubridadLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDLinea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDSalubridad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreLinea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Sales As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Forma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Gramaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Sales As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Forma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Gramaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FARMSalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDControl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GrupoSalubridadComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForGrupoSalubridad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GramajeEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreSalEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IDSalEdit As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
