Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FarmGroupForm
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
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMGruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDLineaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDSalLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDFormaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDGramajeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDGobernadorLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ClaveGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaveSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaveUnidadSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PPrecioVenta1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PPrecioCostoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaAltaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaBajaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaReactivacionDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapias As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapidasIndicaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapiasDosificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapiasContraindicaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMesesStock As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClaveSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClaveUnidadSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTasaIVA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDPresentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioCosto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAlta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaBaja As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaReactivacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForComentario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDSal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDLinea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDForma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGramaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGobernador As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClaveGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EstadoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComentarioMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapidasIndicacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasDosificacionMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasContraindicacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IDClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MesesStockSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDPresentacionLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents FARMLineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FARMSalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FARMFormasFarmaceuticasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FARMGramajesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGobernador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapidasIndicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasDosificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasContraindicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesesStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveUnidadSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaReactivacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridLookUpEdit2 As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDSal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridLookUpEdit1 As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDLinea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FormasFilter As System.Windows.Forms.BindingSource
    Friend WithEvents SalesFilter As System.Windows.Forms.BindingSource
    Friend WithEvents colIDLinea2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents IDEntidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDEntidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PrecioPublico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TasaIVAButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TagDataButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ItemForTagData As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FARMGobernadoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TipoControlLoteComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForTipoControlLote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PatenteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForPatente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPatente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ModoSutidoPickingTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModoSurtidoPVPorcMinimoPedidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModoSurtidoCEDISPorcMinimoPedidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModoSutidoPickingPorcMinimoPedidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModoSurtidoPVComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ModoSurtidoCEDISComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForModoSutidoPicking As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForModoSutidoPickingPorcMinimoPedido As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForModoSurtidoPV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForModoSurtidoCEDIS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForModoSurtidoPVPorcMinimoPedido As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForModoSurtidoCEDISPorcMinimoPedido As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
