Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductEditForm
	Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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

	Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
	Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
	Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
	Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
	Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
	Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
	Friend WithEvents DSFarm As ElraDor.DSFarm
	Friend WithEvents FARMGruposBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMLineasBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMSalesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMFormasFarmaceuticasBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMGramajesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents IDLineaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents IDFormaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents IDGramajeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents GrupoEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents IDProductoEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
	Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
	Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
	Friend WithEvents NombreProductoEdit As DevExpress.XtraEditors.MemoEdit
	Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents PrecioEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents UnidadSATEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents ProductoSATEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents IVAEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents NombreComercialEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents MarcaEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents IDSalLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
	Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colNombreSal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents ControlSeguimientoEdit As DevExpress.XtraEditors.ComboBoxEdit
	Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents PresentacionEquivalenteCombo As DevExpress.XtraEditors.ComboBoxEdit
	Friend WithEvents CantidadEquivalenteEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents PesoNetoEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents PesoBrutoEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
