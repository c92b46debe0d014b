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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ContratosDS = New ElraDor.ContratosDS()
        Me.CONTRATOSContratosBindingSource = New System.Windows.Forms.BindingSource()
        Me.IDContratoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDTipoContratoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDEstadoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDEtapaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDContratoPrincipalTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FolioContratoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FolioInternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RFCTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RazonSocialTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NumSucLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ObjetoMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ActividadMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.FechaAltaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaInicioDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaTerminoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaFirmaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AutoridadesFolioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AutoridadesFechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.PeriodicidadFacturacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ImporteContratoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MontoFacturacionMensualTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PorcAdicionalFacturacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDTipoContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDEtapa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDContratoPrincipal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFolioContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFolioInterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRFC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRazonSocial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObjeto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForActividad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAlta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaInicio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaTermino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirma = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutoridadesFolio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutoridadesFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPeriodicidadFacturacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDiaFacturacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporteContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMontoFacturacionMensual = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPorcAdicionalFacturacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DiaFacturacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TipoClienteComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.CONTRATOSTiposContratosBindingSource = New System.Windows.Forms.BindingSource()
        Me.CONTRATOSTiposEstadoBindingSource = New System.Windows.Forms.BindingSource()
        Me.CONTRATOSEtapasBindingSource = New System.Windows.Forms.BindingSource()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CONTRATOSDatawareBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDDataware = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDContrato = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRutaFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValidadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValidadoFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CONTRATOSAutorizacionesBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDAutorizacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDContrato1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDAutoridad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCadena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSello = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroCertificado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetodoAutorizacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'StatusA
        '
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Name = "StatusA"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.StatusA, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarSubItem1, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.StatusA)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CONTRATOSEtapasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDataware, Me.colIDContrato, Me.colTipoDocumento, Me.colEstado, Me.colDescripcion, Me.colRutaFile, Me.colCreatedBy, Me.colCreatedTime, Me.colValidadoPor, Me.colValidadoFecha})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDDataware.FieldName = "IDDataware"
        Me.colIDDataware.Name = "colIDDataware"
        Me.colIDDataware.Visible = True
        Me.colIDDataware.VisibleIndex = 0
        Me.colIDContrato.FieldName = "IDContrato"
        Me.colIDContrato.Name = "colIDContrato"
        Me.colIDContrato.Visible = True
        Me.colIDContrato.VisibleIndex = 1
        Me.colTipoDocumento.FieldName = "TipoDocumento"
        Me.colTipoDocumento.Name = "colTipoDocumento"
        Me.colTipoDocumento.Visible = True
        Me.colTipoDocumento.VisibleIndex = 2
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 3
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 4
        Me.colRutaFile.FieldName = "RutaFile"
        Me.colRutaFile.Name = "colRutaFile"
        Me.colRutaFile.Visible = True
        Me.colRutaFile.VisibleIndex = 5
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedBy.VisibleIndex = 6
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Name = "colCreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colCreatedTime.VisibleIndex = 7
        Me.colValidadoPor.FieldName = "ValidadoPor"
        Me.colValidadoPor.Name = "colValidadoPor"
        Me.colValidadoPor.Visible = True
        Me.colValidadoPor.VisibleIndex = 8
        Me.colValidadoFecha.FieldName = "ValidadoFecha"
        Me.colValidadoFecha.Name = "colValidadoFecha"
        Me.colValidadoFecha.Visible = True
        Me.colValidadoFecha.VisibleIndex = 9
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CONTRATOSAutorizacionesBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAutorizacion, Me.colIDContrato1, Me.colIDAutoridad, Me.colCreatedBy1, Me.colCreatedTime1, Me.colCadena, Me.colSello, Me.colFechaFirma, Me.colNumeroCertificado, Me.colMetodoAutorizacion})
        Me.GridView2.GridControl = Me.GridControl2
        Me.colIDAutorizacion.FieldName = "IDAutorizacion"
        Me.colIDAutorizacion.Name = "colIDAutorizacion"
        Me.colIDAutorizacion.Visible = True
        Me.colIDAutorizacion.VisibleIndex = 0
        Me.colIDContrato1.FieldName = "IDContrato1"
        Me.colIDContrato1.Name = "colIDContrato1"
        Me.colIDContrato1.Visible = True
        Me.colIDContrato1.VisibleIndex = 1
        Me.colIDAutoridad.FieldName = "IDAutoridad"
        Me.colIDAutoridad.Name = "colIDAutoridad"
        Me.colIDAutoridad.Visible = True
        Me.colIDAutoridad.VisibleIndex = 2
        Me.colCreatedBy1.FieldName = "CreatedBy1"
        Me.colCreatedBy1.Name = "colCreatedBy1"
        Me.colCreatedBy1.Visible = True
        Me.colCreatedBy1.VisibleIndex = 3
        Me.colCreatedTime1.FieldName = "CreatedTime1"
        Me.colCreatedTime1.Name = "colCreatedTime1"
        Me.colCreatedTime1.Visible = True
        Me.colCreatedTime1.VisibleIndex = 4
        Me.colCadena.FieldName = "Cadena"
        Me.colCadena.Name = "colCadena"
        Me.colCadena.Visible = True
        Me.colCadena.VisibleIndex = 5
        Me.colSello.FieldName = "Sello"
        Me.colSello.Name = "colSello"
        Me.colSello.Visible = True
        Me.colSello.VisibleIndex = 6
        Me.colFechaFirma.FieldName = "FechaFirma"
        Me.colFechaFirma.Name = "colFechaFirma"
        Me.colFechaFirma.Visible = True
        Me.colFechaFirma.VisibleIndex = 7
        Me.colNumeroCertificado.FieldName = "NumeroCertificado"
        Me.colNumeroCertificado.Name = "colNumeroCertificado"
        Me.colNumeroCertificado.Visible = True
        Me.colNumeroCertificado.VisibleIndex = 8
        Me.colMetodoAutorizacion.FieldName = "MetodoAutorizacion"
        Me.colMetodoAutorizacion.Name = "colMetodoAutorizacion"
        Me.colMetodoAutorizacion.Visible = True
        Me.colMetodoAutorizacion.VisibleIndex = 9
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        '
        'IDContratoTextEdit
        '
        Me.IDContratoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDContratoTextEdit.Name = "IDContratoTextEdit"
        '
        'IDTipoContratoLookUpEdit
        '
        Me.IDTipoContratoLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDTipoContratoLookUpEdit.Name = "IDTipoContratoLookUpEdit"
        '
        'IDEstadoLookUpEdit
        '
        Me.IDEstadoLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDEstadoLookUpEdit.Name = "IDEstadoLookUpEdit"
        '
        'IDClienteLookUpEdit
        '
        Me.IDClienteLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDClienteLookUpEdit.Name = "IDClienteLookUpEdit"
        '
        'IDEtapaLookUpEdit
        '
        Me.IDEtapaLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDEtapaLookUpEdit.Name = "IDEtapaLookUpEdit"
        '
        'IDContratoPrincipalTextEdit
        '
        Me.IDContratoPrincipalTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDContratoPrincipalTextEdit.Name = "IDContratoPrincipalTextEdit"
        '
        'FolioContratoTextEdit
        '
        Me.FolioContratoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FolioContratoTextEdit.Name = "FolioContratoTextEdit"
        '
        'FolioInternoTextEdit
        '
        Me.FolioInternoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FolioInternoTextEdit.Name = "FolioInternoTextEdit"
        '
        'RFCTextEdit
        '
        Me.RFCTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.RFCTextEdit.Name = "RFCTextEdit"
        '
        'RazonSocialTextEdit
        '
        Me.RazonSocialTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.RazonSocialTextEdit.Name = "RazonSocialTextEdit"
        '
        'NumSucLookUpEdit
        '
        Me.NumSucLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NumSucLookUpEdit.Name = "NumSucLookUpEdit"
        '
        'ObjetoMemoEdit
        '
        Me.ObjetoMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObjetoMemoEdit.Name = "ObjetoMemoEdit"
        '
        'ActividadMemoEdit
        '
        Me.ActividadMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ActividadMemoEdit.Name = "ActividadMemoEdit"
        '
        'FechaAltaDateEdit
        '
        Me.FechaAltaDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaAltaDateEdit.Name = "FechaAltaDateEdit"
        '
        'FechaInicioDateEdit
        '
        Me.FechaInicioDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaInicioDateEdit.Name = "FechaInicioDateEdit"
        '
        'FechaTerminoDateEdit
        '
        Me.FechaTerminoDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaTerminoDateEdit.Name = "FechaTerminoDateEdit"
        '
        'FechaFirmaDateEdit
        '
        Me.FechaFirmaDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaFirmaDateEdit.Name = "FechaFirmaDateEdit"
        '
        'AutoridadesFolioTextEdit
        '
        Me.AutoridadesFolioTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.AutoridadesFolioTextEdit.Name = "AutoridadesFolioTextEdit"
        '
        'AutoridadesFechaDateEdit
        '
        Me.AutoridadesFechaDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.AutoridadesFechaDateEdit.Name = "AutoridadesFechaDateEdit"
        '
        'PeriodicidadFacturacionComboBoxEdit
        '
        Me.PeriodicidadFacturacionComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PeriodicidadFacturacionComboBoxEdit.Name = "PeriodicidadFacturacionComboBoxEdit"
        '
        'ImporteContratoTextEdit
        '
        Me.ImporteContratoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ImporteContratoTextEdit.Name = "ImporteContratoTextEdit"
        '
        'MontoFacturacionMensualTextEdit
        '
        Me.MontoFacturacionMensualTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.MontoFacturacionMensualTextEdit.Name = "MontoFacturacionMensualTextEdit"
        '
        'PorcAdicionalFacturacionTextEdit
        '
        Me.PorcAdicionalFacturacionTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PorcAdicionalFacturacionTextEdit.Name = "PorcAdicionalFacturacionTextEdit"
        '
        'DiaFacturacionComboBoxEdit
        '
        Me.DiaFacturacionComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.DiaFacturacionComboBoxEdit.Name = "DiaFacturacionComboBoxEdit"
        '
        'TipoClienteComboBoxEdit
        '
        Me.TipoClienteComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TipoClienteComboBoxEdit.Name = "TipoClienteComboBoxEdit"
        '
        'CreatedByTextEdit
        '
        Me.CreatedByTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CreatedByTextEdit.Name = "CreatedByTextEdit"
        '
        'CreatedTimeDateEdit
        '
        Me.CreatedTimeDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CreatedTimeDateEdit.Name = "CreatedTimeDateEdit"
        '
        'U_IDTextEdit
        '
        Me.U_IDTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.U_IDTextEdit.Name = "U_IDTextEdit"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl1.Height = 150
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Height = 150
        Me.DataLayoutControl1.Controls.Add(Me.IDContratoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDTipoContratoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDEstadoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDClienteLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDEtapaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDContratoPrincipalTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioContratoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioInternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RFCTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RazonSocialTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObjetoMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ActividadMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAltaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaInicioDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaTerminoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFirmaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutoridadesFolioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutoridadesFechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PeriodicidadFacturacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImporteContratoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MontoFacturacionMensualTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PorcAdicionalFacturacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DiaFacturacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoClienteComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        '
        'ContractForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ContractForm"
        Me.Text = "ContractForm"
        Me.ResumeLayout(False)

    End Sub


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
