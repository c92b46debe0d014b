Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgencyPlansForm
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.HOTAgenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDAgencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreAgencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoAgencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colContacto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiasCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.HOTAgenciasPlanesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDAgenciaPlan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDAgencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPlan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.HOTPlanesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePlan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVigencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem4, Me.BarButtonItem6})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem4)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.HOTAgenciasBindingSource.DataMember = "HOT_Agencias"
        Me.HOTAgenciasBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTAgenciasPlanesBindingSource.DataMember = "HOT_Agencias_Planes"
        Me.HOTAgenciasPlanesBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTPlanesBindingSource.DataMember = "HOT_Planes"
        Me.HOTPlanesBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTAgenciasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HOTAgenciasPlanesBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit3)
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.HOTPlanesBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAgencia, Me.colNombreAgencia, Me.colTipoAgencia, Me.colContacto, Me.colTelefono, Me.colEmail, Me.colIDCliente, Me.colDescuento, Me.colDiasCredito})
        Me.colIDAgencia.FieldName = "IDAgencia"
        Me.colIDAgencia.Visible = True
        Me.colNombreAgencia.FieldName = "NombreAgencia"
        Me.colNombreAgencia.Visible = True
        Me.colTipoAgencia.FieldName = "TipoAgencia"
        Me.colTipoAgencia.Visible = True
        Me.colContacto.FieldName = "Contacto"
        Me.colContacto.Visible = True
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Visible = True
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Visible = True
        Me.colDiasCredito.FieldName = "DiasCredito"
        Me.colDiasCredito.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAgenciaPlan, Me.colIDAgencia1, Me.colIDPlan})
        Me.colIDAgenciaPlan.FieldName = "IDAgenciaPlan"
        Me.colIDAgenciaPlan.Visible = True
        Me.colIDAgencia1.FieldName = "IDAgencia"
        Me.colIDAgencia1.Visible = True
        Me.colIDPlan.FieldName = "IDPlan"
        Me.colIDPlan.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colNombrePlan, Me.colCampo1, Me.colEstado, Me.colFechaAlta, Me.colVigencia})
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.colNombrePlan.FieldName = "NombrePlan"
        Me.colNombrePlan.Visible = True
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colVigencia.FieldName = "Vigencia"
        Me.colVigencia.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl2.Height = 200
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl3)
        '
        'AgencyPlansForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.StandaloneBarDockControl2)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AgencyPlansForm"
        Me.Text = "AgencyPlansForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents HOTAgenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDAgencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreAgencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoAgencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colContacto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiasCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents HOTAgenciasPlanesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDAgenciaPlan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDAgencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPlan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents HOTPlanesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePlan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVigencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
