Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContractForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ContratosDS As ElraDor.ContratosDS
    Friend WithEvents CONTRATOSContratosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDContratoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDTipoContratoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDEstadoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDEtapaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDContratoPrincipalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FolioContratoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FolioInternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RFCTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RazonSocialTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ObjetoMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ActividadMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents FechaAltaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaInicioDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaTerminoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFirmaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AutoridadesFolioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutoridadesFechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PeriodicidadFacturacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ImporteContratoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MontoFacturacionMensualTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PorcAdicionalFacturacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDTipoContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDEtapa As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDContratoPrincipal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFolioContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFolioInterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRFC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRazonSocial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObjeto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForActividad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAlta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaInicio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTermino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFirma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutoridadesFolio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutoridadesFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPeriodicidadFacturacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDiaFacturacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporteContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMontoFacturacionMensual As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPorcAdicionalFacturacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DiaFacturacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TipoClienteComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents CONTRATOSTiposContratosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTRATOSTiposEstadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTRATOSEtapasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CONTRATOSDatawareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDDataware As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDContrato As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValidadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValidadoFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CONTRATOSAutorizacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDAutorizacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDContrato1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDAutoridad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCadena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSello As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCertificado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetodoAutorizacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
End Class
End Namespace
