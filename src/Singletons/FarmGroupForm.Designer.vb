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


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.DSFarm = New ElraDor.DSFarm()
        Me.FARMGruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDLineaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDSalLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDFormaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDGramajeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDGobernadorLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClaveGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ClaveSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ClaveUnidadSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PPrecioVenta1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PPrecioCostoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaAltaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaBajaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaReactivacionDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapias = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapidasIndicaciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapiasDosificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapiasContraindicaciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMesesStock = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClaveSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClaveUnidadSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTasaIVA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDPresentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioCosto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAlta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaBaja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaReactivacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForComentario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDSal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDLinea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDForma = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDGramaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDGobernador = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClaveGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EstadoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComentarioMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapiasMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapidasIndicacionesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapiasDosificacionMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapiasContraindicacionesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.IDClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.MesesStockSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IDPresentacionLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.FARMLineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMFormasFarmaceuticasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMGramajesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDForma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGramaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGobernador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapidasIndicaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapiasDosificacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapiasContraindicaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesesStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveUnidadSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPrecioVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaBaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaReactivacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridLookUpEdit2 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDSal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridLookUpEdit1 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDLinea1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FormasFilter = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesFilter = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDLinea2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.IDEntidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDEntidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.PrecioPublico = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TasaIVAButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.TagDataButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.ItemForTagData = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FARMGobernadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TipoControlLoteComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForTipoControlLote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PatenteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForPatente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.colPatente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ModoSutidoPickingTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModoSurtidoPVPorcMinimoPedidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModoSurtidoCEDISPorcMinimoPedidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModoSutidoPickingPorcMinimoPedidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModoSurtidoPVComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ModoSurtidoCEDISComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForModoSutidoPicking = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForModoSutidoPickingPorcMinimoPedido = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForModoSurtidoPV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForModoSurtidoCEDIS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForModoSurtidoPVPorcMinimoPedido = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForModoSurtidoCEDISPorcMinimoPedido = New DevExpress.XtraLayout.LayoutControlItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.DockManager1.Form = Me
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.FARMGruposBindingSource.DataMember = "FARM_Grupos"
        Me.FARMGruposBindingSource.DataSource = Me.DSFarm
        Me.FARMLineasBindingSource.DataSource = Me.DSFarm
        Me.FARMSalesBindingSource.DataSource = Me.DSFarm
        Me.FARMFormasFarmaceuticasBindingSource.DataMember = "FARM_FormasFarmaceuticas"
        Me.FARMFormasFarmaceuticasBindingSource.DataSource = Me.DSFarm
        Me.FARMGramajesBindingSource.DataMember = "FARM_Gramajes"
        Me.FARMGramajesBindingSource.DataSource = Me.DSFarm
        Me.FormasFilter.DataSource = Me.DSFarm
        Me.SalesFilter.DataSource = Me.DSFarm
        Me.FARMGobernadoresBindingSource.DataSource = Me.DSFarm
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FARMGruposBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDGrupo, Me.colIDLinea, Me.colIDSal, Me.colIDForma, Me.colIDGramaje, Me.colIDGobernador, Me.colClaveGrupo, Me.colNombreGrupo, Me.colEstado, Me.colComentario, Me.colTerapias, Me.colTerapidasIndicaciones, Me.colTerapiasDosificacion, Me.colTerapiasContraindicaciones, Me.colIDCliente, Me.colMesesStock, Me.colClaveSAT, Me.colClaveUnidadSAT, Me.colTasaIVA, Me.colIDPresentacion, Me.colPPrecioVenta1, Me.colFechaAlta, Me.colFechaBaja, Me.colFechaReactivacion})
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.Visible = True
        Me.colIDLinea.FieldName = "IDLinea"
        Me.colIDLinea.Visible = True
        Me.colIDSal.FieldName = "IDSal"
        Me.colIDSal.Visible = True
        Me.colIDForma.FieldName = "IDForma"
        Me.colIDForma.Visible = True
        Me.colIDGramaje.FieldName = "IDGramaje"
        Me.colIDGramaje.Visible = True
        Me.colIDGobernador.FieldName = "IDGobernador"
        Me.colIDGobernador.Visible = True
        Me.colClaveGrupo.FieldName = "ClaveGrupo"
        Me.colClaveGrupo.Visible = True
        Me.colNombreGrupo.FieldName = "NombreGrupo"
        Me.colNombreGrupo.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.Visible = True
        Me.colTerapias.FieldName = "Terapias"
        Me.colTerapias.Visible = True
        Me.colTerapidasIndicaciones.FieldName = "TerapidasIndicaciones"
        Me.colTerapidasIndicaciones.Visible = True
        Me.colTerapiasDosificacion.FieldName = "TerapiasDosificacion"
        Me.colTerapiasDosificacion.Visible = True
        Me.colTerapiasContraindicaciones.FieldName = "TerapiasContraindicaciones"
        Me.colTerapiasContraindicaciones.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colMesesStock.FieldName = "MesesStock"
        Me.colMesesStock.Visible = True
        Me.colClaveSAT.FieldName = "ClaveSAT"
        Me.colClaveSAT.Visible = True
        Me.colClaveUnidadSAT.FieldName = "ClaveUnidadSAT"
        Me.colClaveUnidadSAT.Visible = True
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.Visible = True
        Me.colIDPresentacion.FieldName = "IDPresentacion"
        Me.colIDPresentacion.Visible = True
        Me.colPPrecioVenta1.FieldName = "PPrecioVenta1"
        Me.colPPrecioVenta1.Visible = True
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colFechaBaja.FieldName = "FechaBaja"
        Me.colFechaBaja.Visible = True
        Me.colFechaReactivacion.FieldName = "FechaReactivacion"
        Me.colFechaReactivacion.Visible = True
        Me.GridLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDSal1, Me.colNombreSal})
        Me.colIDSal1.FieldName = "IDSal"
        Me.colIDSal1.Visible = True
        Me.colNombreSal.FieldName = "NombreSal"
        Me.colNombreSal.Visible = True
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDLinea1, Me.colNombreLinea, Me.colIDLinea2, Me.colPatente})
        Me.colIDLinea1.FieldName = "IDLinea"
        Me.colIDLinea1.Visible = True
        Me.colNombreLinea.FieldName = "NombreLinea"
        Me.colNombreLinea.Visible = True
        Me.colIDLinea2.FieldName = "IDLinea"
        Me.colIDLinea2.Visible = True
        Me.colPatente.FieldName = "Patente"
        Me.colPatente.Visible = True
        Me.ItemForEstado.Control = Me.EstadoComboBoxEdit
        Me.ItemForEstado.Text = "ItemForEstado"
        Me.ItemForTerapias.Control = Me.TerapiasMemoEdit
        Me.ItemForTerapias.Text = "ItemForTerapias"
        Me.ItemForTerapidasIndicaciones.Control = Me.TerapidasIndicacionesMemoEdit
        Me.ItemForTerapidasIndicaciones.Text = "ItemForTerapidasIndicaciones"
        Me.ItemForTerapiasDosificacion.Control = Me.TerapiasDosificacionMemoEdit
        Me.ItemForTerapiasDosificacion.Text = "ItemForTerapiasDosificacion"
        Me.ItemForTerapiasContraindicaciones.Control = Me.TerapiasContraindicacionesMemoEdit
        Me.ItemForTerapiasContraindicaciones.Text = "ItemForTerapiasContraindicaciones"
        Me.ItemForIDCliente.Control = Me.IDClienteLookUpEdit
        Me.ItemForIDCliente.Text = "ItemForIDCliente"
        Me.ItemForMesesStock.Control = Me.MesesStockSpinEdit
        Me.ItemForMesesStock.Text = "ItemForMesesStock"
        Me.ItemForClaveSAT.Control = Me.ClaveSATTextEdit
        Me.ItemForClaveSAT.Text = "ItemForClaveSAT"
        Me.ItemForClaveUnidadSAT.Control = Me.ClaveUnidadSATTextEdit
        Me.ItemForClaveUnidadSAT.Text = "ItemForClaveUnidadSAT"
        Me.ItemForTasaIVA.Control = Me.TasaIVAButtonEdit
        Me.ItemForTasaIVA.Text = "ItemForTasaIVA"
        Me.ItemForIDPresentacion.Control = Me.IDPresentacionLookUpEdit
        Me.ItemForIDPresentacion.Text = "ItemForIDPresentacion"
        Me.ItemForPPrecioVenta1.Control = Me.PPrecioVenta1TextEdit
        Me.ItemForPPrecioVenta1.Text = "ItemForPPrecioVenta1"
        Me.ItemForPPrecioCosto.Control = Me.PPrecioCostoTextEdit
        Me.ItemForPPrecioCosto.Text = "ItemForPPrecioCosto"
        Me.ItemForFechaAlta.Control = Me.FechaAltaDateEdit
        Me.ItemForFechaAlta.Text = "ItemForFechaAlta"
        Me.ItemForFechaBaja.Control = Me.FechaBajaDateEdit
        Me.ItemForFechaBaja.Text = "ItemForFechaBaja"
        Me.ItemForFechaReactivacion.Control = Me.FechaReactivacionDateEdit
        Me.ItemForFechaReactivacion.Text = "ItemForFechaReactivacion"
        Me.ItemForIDGrupo.Control = Me.IDGrupoTextEdit
        Me.ItemForIDGrupo.Text = "ItemForIDGrupo"
        Me.ItemForNombreGrupo.Control = Me.NombreGrupoTextEdit
        Me.ItemForNombreGrupo.Text = "ItemForNombreGrupo"
        Me.ItemForComentario.Control = Me.ComentarioMemoEdit
        Me.ItemForComentario.Text = "ItemForComentario"
        Me.ItemForIDSal.Control = Me.IDSalLookUpEdit
        Me.ItemForIDSal.Text = "ItemForIDSal"
        Me.ItemForIDLinea.Control = Me.IDLineaLookUpEdit
        Me.ItemForIDLinea.Text = "ItemForIDLinea"
        Me.ItemForIDForma.Control = Me.IDFormaLookUpEdit
        Me.ItemForIDForma.Text = "ItemForIDForma"
        Me.ItemForIDGramaje.Control = Me.IDGramajeLookUpEdit
        Me.ItemForIDGramaje.Text = "ItemForIDGramaje"
        Me.ItemForIDGobernador.Control = Me.IDGobernadorLookUpEdit
        Me.ItemForIDGobernador.Text = "ItemForIDGobernador"
        Me.ItemForClaveGrupo.Control = Me.ClaveGrupoTextEdit
        Me.ItemForClaveGrupo.Text = "ItemForClaveGrupo"
        Me.LayoutControlItem1.Control = Me.GridLookUpEdit1
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.Control = Me.GridLookUpEdit2
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.ItemForIDEntidad.Control = Me.IDEntidadTextEdit
        Me.ItemForIDEntidad.Text = "ItemForIDEntidad"
        Me.LayoutControlItem3.Control = Me.PrecioPublico
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.ItemForTagData.Control = Me.TagDataButtonEdit
        Me.ItemForTagData.Text = "ItemForTagData"
        Me.LayoutControlItem5.Control = Me.TextEdit1
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.ItemForTipoControlLote.Control = Me.TipoControlLoteComboBoxEdit
        Me.ItemForTipoControlLote.Text = "ItemForTipoControlLote"
        Me.ItemForPatente.Control = Me.PatenteTextEdit
        Me.ItemForPatente.Text = "ItemForPatente"
        Me.ItemForModoSutidoPicking.Control = Me.ModoSutidoPickingTextEdit
        Me.ItemForModoSutidoPicking.Text = "ItemForModoSutidoPicking"
        Me.ItemForModoSutidoPickingPorcMinimoPedido.Control = Me.ModoSutidoPickingPorcMinimoPedidoTextEdit
        Me.ItemForModoSutidoPickingPorcMinimoPedido.Text = "ItemForModoSutidoPickingPorcMinimoPedido"
        Me.ItemForModoSurtidoPV.Control = Me.ModoSurtidoPVComboBoxEdit
        Me.ItemForModoSurtidoPV.Text = "ItemForModoSurtidoPV"
        Me.ItemForModoSurtidoCEDIS.Control = Me.ModoSurtidoCEDISComboBoxEdit
        Me.ItemForModoSurtidoCEDIS.Text = "ItemForModoSurtidoCEDIS"
        Me.ItemForModoSurtidoPVPorcMinimoPedido.Control = Me.ModoSurtidoPVPorcMinimoPedidoTextEdit
        Me.ItemForModoSurtidoPVPorcMinimoPedido.Text = "ItemForModoSurtidoPVPorcMinimoPedido"
        Me.ItemForModoSurtidoCEDISPorcMinimoPedido.Control = Me.ModoSurtidoCEDISPorcMinimoPedidoTextEdit
        Me.ItemForModoSurtidoCEDISPorcMinimoPedido.Text = "ItemForModoSurtidoCEDISPorcMinimoPedido"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl1.Height = 200
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.DataLayoutControl1)
        Me.DataLayoutControl1.Controls.Add(Me.IDGrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDLineaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDSalLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDFormaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDGramajeLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDGobernadorLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ClaveGrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreGrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ClaveSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ClaveUnidadSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioCostoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAltaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaBajaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaReactivacionDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ComentarioMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapiasMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapidasIndicacionesMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapiasDosificacionMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapiasContraindicacionesMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDClienteLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MesesStockSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDPresentacionLookUpEdit)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel3_Container.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.GridLookUpEdit2)
        Me.LayoutControl1.Controls.Add(Me.GridLookUpEdit1)
        Me.LayoutControl1.Controls.Add(Me.IDEntidadTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PrecioPublico)
        Me.LayoutControl1.Controls.Add(Me.TasaIVAButtonEdit)
        Me.LayoutControl1.Controls.Add(Me.TagDataButtonEdit)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.TipoControlLoteComboBoxEdit)
        Me.LayoutControl1.Controls.Add(Me.PatenteTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ModoSutidoPickingTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ModoSurtidoPVPorcMinimoPedidoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ModoSurtidoCEDISPorcMinimoPedidoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ModoSutidoPickingPorcMinimoPedidoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ModoSurtidoPVComboBoxEdit)
        Me.LayoutControl1.Controls.Add(Me.ModoSurtidoCEDISComboBoxEdit)
        '
        'FarmGroupForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "FarmGroupForm"
        Me.Text = "FarmGroupForm"
    End Sub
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
