Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotificationsForm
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.DataSet1_Principal = New ElraDor.DataSet1_Principal()
        Me.NotificacionesBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDNotificacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParaUsuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParaArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParaSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaDesde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaHasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMensaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colAsunto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRutaFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMostrarCada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoNotifiacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDNotificacionSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaDesdeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaHastaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AsuntoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RutaFileTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MostrarCadaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TipoNotifiacionSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.EmailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RutaFile2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RutaFile3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RutaFile4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RutaFile5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDDocumentoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IDChequeSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ParaAreaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ParaSucursalLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.MensajeMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ItemForRutaFile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRutaFile2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRutaFile3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRutaFile4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRutaFile5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDNotificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForAsunto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMensaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForParaUsuario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDe = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForParaArea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForParaSucursal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForMostrarCada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaDesde = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaHasta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoNotifiacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ParaUsuarioLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.NewBinding = New System.Windows.Forms.BindingSource()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.USUARIOSBindingSource = New System.Windows.Forms.BindingSource()
        Me.AreasBindingSource = New System.Windows.Forms.BindingSource()
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource()
        Me.DataSet1_NewData = New ElraDor.DataSet1_Principal()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarStaticItem1, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'DataSet1_Principal
        '
        Me.DataSet1_Principal.DataSetName = "DataSet1_Principal"
        '
        'DataSet1_NewData
        '
        Me.DataSet1_NewData.DataSetName = "DataSet1_Principal"
        '
        'USUARIOSBindingSource
        '
        Me.USUARIOSBindingSource.DataMember = "USUARIOS"
        Me.USUARIOSBindingSource.DataSource = Me.DataSet1_Principal
        '
        'AreasBindingSource
        '
        Me.AreasBindingSource.DataMember = "Areas"
        Me.AreasBindingSource.DataSource = Me.DataSet1_Principal
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.CardView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardView1})
        '
        'CardView1
        '
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDNotificacion, Me.colFecha, Me.colDe, Me.colParaUsuario, Me.colParaArea, Me.colParaSucursal, Me.colFechaDesde, Me.colFechaHasta, Me.colMensaje, Me.colAsunto, Me.colRutaFile, Me.colMostrarCada, Me.colTipoNotifiacion, Me.colEmail, Me.colIDDocumento, Me.colIDCheque})
        Me.CardView1.GridControl = Me.GridControl1
        Me.CardView1.Name = "CardView1"
        '
        'colIDNotificacion
        '
        Me.colIDNotificacion.FieldName = "IDNotificacion"
        Me.colIDNotificacion.Name = "colIDNotificacion"
        Me.colIDNotificacion.Visible = True
        Me.colIDNotificacion.VisibleIndex = 0
        '
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 1
        '
        'colDe
        '
        Me.colDe.FieldName = "De"
        Me.colDe.Name = "colDe"
        Me.colDe.Visible = True
        Me.colDe.VisibleIndex = 2
        '
        'colParaUsuario
        '
        Me.colParaUsuario.FieldName = "ParaUsuario"
        Me.colParaUsuario.Name = "colParaUsuario"
        Me.colParaUsuario.Visible = True
        Me.colParaUsuario.VisibleIndex = 3
        '
        'colParaArea
        '
        Me.colParaArea.FieldName = "ParaArea"
        Me.colParaArea.Name = "colParaArea"
        Me.colParaArea.Visible = True
        Me.colParaArea.VisibleIndex = 4
        '
        'colParaSucursal
        '
        Me.colParaSucursal.FieldName = "ParaSucursal"
        Me.colParaSucursal.Name = "colParaSucursal"
        Me.colParaSucursal.Visible = True
        Me.colParaSucursal.VisibleIndex = 5
        '
        'colFechaDesde
        '
        Me.colFechaDesde.FieldName = "FechaDesde"
        Me.colFechaDesde.Name = "colFechaDesde"
        Me.colFechaDesde.Visible = True
        Me.colFechaDesde.VisibleIndex = 6
        '
        'colFechaHasta
        '
        Me.colFechaHasta.FieldName = "FechaHasta"
        Me.colFechaHasta.Name = "colFechaHasta"
        Me.colFechaHasta.Visible = True
        Me.colFechaHasta.VisibleIndex = 7
        '
        'colMensaje
        '
        Me.colMensaje.FieldName = "Mensaje"
        Me.colMensaje.Name = "colMensaje"
        Me.colMensaje.Visible = True
        Me.colMensaje.VisibleIndex = 8
        '
        'colAsunto
        '
        Me.colAsunto.FieldName = "Asunto"
        Me.colAsunto.Name = "colAsunto"
        Me.colAsunto.Visible = True
        Me.colAsunto.VisibleIndex = 9
        '
        'colRutaFile
        '
        Me.colRutaFile.FieldName = "RutaFile"
        Me.colRutaFile.Name = "colRutaFile"
        Me.colRutaFile.Visible = True
        Me.colRutaFile.VisibleIndex = 10
        '
        'colMostrarCada
        '
        Me.colMostrarCada.FieldName = "MostrarCada"
        Me.colMostrarCada.Name = "colMostrarCada"
        Me.colMostrarCada.Visible = True
        Me.colMostrarCada.VisibleIndex = 11
        '
        'colTipoNotifiacion
        '
        Me.colTipoNotifiacion.FieldName = "TipoNotifiacion"
        Me.colTipoNotifiacion.Name = "colTipoNotifiacion"
        Me.colTipoNotifiacion.Visible = True
        Me.colTipoNotifiacion.VisibleIndex = 12
        '
        'colEmail
        '
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 13
        '
        'colIDDocumento
        '
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Name = "colIDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDDocumento.VisibleIndex = 14
        '
        'colIDCheque
        '
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.Name = "colIDCheque"
        Me.colIDCheque.Visible = True
        Me.colIDCheque.VisibleIndex = 15
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.RutaFileTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RutaFile2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RutaFile3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RutaFile4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RutaFile5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDChequeSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDNotificacionSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AsuntoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MensajeMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmailTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParaUsuarioLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParaAreaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParaSucursalLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MostrarCadaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDesdeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaHastaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoNotifiacionSpinEdit)
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForRutaFile, Me.ItemForRutaFile2, Me.ItemForRutaFile3, Me.ItemForRutaFile4, Me.ItemForRutaFile5, Me.ItemForIDDocumento, Me.ItemForIDCheque, Me.ItemForIDNotificacion, Me.ItemForFecha, Me.ItemForAsunto, Me.ItemForMensaje, Me.ItemForEmail, Me.ItemForParaUsuario, Me.ItemForDe, Me.ItemForParaArea, Me.ItemForParaSucursal, Me.ItemForMostrarCada, Me.ItemForFechaDesde, Me.ItemForFechaHasta, Me.ItemForTipoNotifiacion})
        '
        'ItemForRutaFile
        '
        Me.ItemForRutaFile.Control = Me.RutaFileTextEdit
        Me.ItemForRutaFile.Name = "ItemForRutaFile"
        '
        'ItemForRutaFile2
        '
        Me.ItemForRutaFile2.Control = Me.RutaFile2TextEdit
        Me.ItemForRutaFile2.Name = "ItemForRutaFile2"
        '
        'ItemForRutaFile3
        '
        Me.ItemForRutaFile3.Control = Me.RutaFile3TextEdit
        Me.ItemForRutaFile3.Name = "ItemForRutaFile3"
        '
        'ItemForRutaFile4
        '
        Me.ItemForRutaFile4.Control = Me.RutaFile4TextEdit
        Me.ItemForRutaFile4.Name = "ItemForRutaFile4"
        '
        'ItemForRutaFile5
        '
        Me.ItemForRutaFile5.Control = Me.RutaFile5TextEdit
        Me.ItemForRutaFile5.Name = "ItemForRutaFile5"
        '
        'ItemForIDDocumento
        '
        Me.ItemForIDDocumento.Control = Me.IDDocumentoSpinEdit
        Me.ItemForIDDocumento.Name = "ItemForIDDocumento"
        '
        'ItemForIDCheque
        '
        Me.ItemForIDCheque.Control = Me.IDChequeSpinEdit
        Me.ItemForIDCheque.Name = "ItemForIDCheque"
        '
        'ItemForIDNotificacion
        '
        Me.ItemForIDNotificacion.Control = Me.IDNotificacionSpinEdit
        Me.ItemForIDNotificacion.Name = "ItemForIDNotificacion"
        '
        'ItemForFecha
        '
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Name = "ItemForFecha"
        '
        'ItemForAsunto
        '
        Me.ItemForAsunto.Control = Me.AsuntoTextEdit
        Me.ItemForAsunto.Name = "ItemForAsunto"
        '
        'ItemForMensaje
        '
        Me.ItemForMensaje.Control = Me.MensajeMemoEdit
        Me.ItemForMensaje.Name = "ItemForMensaje"
        '
        'ItemForEmail
        '
        Me.ItemForEmail.Control = Me.EmailTextEdit
        Me.ItemForEmail.Name = "ItemForEmail"
        '
        'ItemForParaUsuario
        '
        Me.ItemForParaUsuario.Control = Me.ParaUsuarioLookUpEdit
        Me.ItemForParaUsuario.Name = "ItemForParaUsuario"
        '
        'ItemForDe
        '
        Me.ItemForDe.Control = Me.DeTextEdit
        Me.ItemForDe.Name = "ItemForDe"
        '
        'ItemForParaArea
        '
        Me.ItemForParaArea.Control = Me.ParaAreaLookUpEdit
        Me.ItemForParaArea.Name = "ItemForParaArea"
        '
        'ItemForParaSucursal
        '
        Me.ItemForParaSucursal.Control = Me.ParaSucursalLookUpEdit
        Me.ItemForParaSucursal.Name = "ItemForParaSucursal"
        '
        'ItemForMostrarCada
        '
        Me.ItemForMostrarCada.Control = Me.MostrarCadaSpinEdit
        Me.ItemForMostrarCada.Name = "ItemForMostrarCada"
        '
        'ItemForFechaDesde
        '
        Me.ItemForFechaDesde.Control = Me.FechaDesdeDateEdit
        Me.ItemForFechaDesde.Name = "ItemForFechaDesde"
        '
        'ItemForFechaHasta
        '
        Me.ItemForFechaHasta.Control = Me.FechaHastaDateEdit
        Me.ItemForFechaHasta.Name = "ItemForFechaHasta"
        '
        'ItemForTipoNotifiacion
        '
        Me.ItemForTipoNotifiacion.Control = Me.TipoNotifiacionSpinEdit
        Me.ItemForTipoNotifiacion.Name = "ItemForTipoNotifiacion"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'CargaDS
        '
        Me.CargaDS.WorkerReportsProgress = True
        Me.CargaDS.WorkerSupportsCancellation = True
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.DataLayoutControl1)
        '
        'NotificationsForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "NotificationsForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "NotificationsForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents DataSet1_Principal As ElraDor.DataSet1_Principal
    Friend WithEvents NotificacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDNotificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParaUsuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParaArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParaSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMensaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colAsunto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrarCada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoNotifiacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDNotificacionSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaDesdeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaHastaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AsuntoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFileTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MostrarCadaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TipoNotifiacionSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents EmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDChequeSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ParaAreaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ParaSucursalLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MensajeMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ItemForRutaFile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDNotificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForAsunto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMensaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForParaUsuario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDe As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParaArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParaSucursal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForMostrarCada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaDesde As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaHasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoNotifiacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ParaUsuarioLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NewBinding As System.Windows.Forms.BindingSource
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents USUARIOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1_NewData As ElraDor.DataSet1_Principal
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
