Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Receptor_Pais = New DevExpress.XtraEditors.TextEdit()
        Me.Recepto_Estado = New DevExpress.XtraEditors.TextEdit()
        Me.Receptor_CP = New DevExpress.XtraEditors.TextEdit()
        Me.Receptor_Next = New DevExpress.XtraEditors.TextEdit()
        Me.Receptor_Nint = New DevExpress.XtraEditors.TextEdit()
        Me.Receptor_Nombre = New DevExpress.XtraEditors.TextEdit()
        Me.Receptor_Calle = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_PAis = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_Estado = New DevExpress.XtraEditors.TextEdit()
        Me.Receptor_RFC = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_CP = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_NE = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_NI = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_Calle = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_RFC = New DevExpress.XtraEditors.TextEdit()
        Me.Emisor_Nombre = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CertificadoSAT = New DevExpress.XtraEditors.TextEdit()
        Me.UID = New DevExpress.XtraEditors.TextEdit()
        Me.SerieFolio = New DevExpress.XtraEditors.TextEdit()
        Me.TipoComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.Fecha = New DevExpress.XtraEditors.TextEdit()
        Me.TotalComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.RetencionIVA = New DevExpress.XtraEditors.TextEdit()
        Me.RetencionISR = New DevExpress.XtraEditors.TextEdit()
        Me.IVA = New DevExpress.XtraEditors.TextEdit()
        Me.Descuento = New DevExpress.XtraEditors.TextEdit()
        Me.SubTotal = New DevExpress.XtraEditors.TextEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Compras_ReportesDS = New ElraDor.Compras_ReportesDS()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProductoSistema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ProductosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.colObjetoImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.colBaseIVA = New DevExpress.XtraGrid.Columns.GridColumn()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonControl1.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.RibbonStatusBar1.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        Me.ProductosBindingSource1.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.RibbonControl1.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto, Me.colNombreProducto, Me.colUnidad, Me.colCantidad, Me.colValorUnitario, Me.colImporte, Me.colIDProductoSistema, Me.GridColumn1, Me.GridColumn2, Me.colObjetoImpuesto, Me.colClaveSAT, Me.colTasaIVA, Me.colBaseIVA})
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colUnidad.FieldName = "Unidad"
        Me.colUnidad.Visible = True
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colValorUnitario.FieldName = "ValorUnitario"
        Me.colValorUnitario.Visible = True
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Visible = True
        Me.colIDProductoSistema.FieldName = "IDProductoSistema"
        Me.colIDProductoSistema.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.colObjetoImpuesto.FieldName = "ObjetoImpuesto"
        Me.colObjetoImpuesto.Visible = True
        Me.colClaveSAT.FieldName = "ClaveSAT"
        Me.colClaveSAT.Visible = True
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.Visible = True
        Me.colBaseIVA.FieldName = "BaseIVA"
        Me.colBaseIVA.Visible = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem1)
        Me.LayoutControlItem1.Control = Me.Emisor_Nombre
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem3)
        Me.LayoutControlItem3.Control = Me.Emisor_RFC
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem4)
        Me.LayoutControlItem4.Control = Me.Emisor_Calle
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem5)
        Me.LayoutControlItem5.Control = Me.Emisor_NI
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem6)
        Me.LayoutControlItem6.Control = Me.Emisor_NE
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem7)
        Me.LayoutControlItem7.Control = Me.Emisor_CP
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem8)
        Me.LayoutControlItem8.Control = Me.Receptor_RFC
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem2)
        Me.LayoutControlItem2.Control = Me.Emisor_Estado
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem9)
        Me.LayoutControlItem9.Control = Me.Emisor_PAis
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem10)
        Me.LayoutControlItem10.Control = Me.Receptor_Calle
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem11)
        Me.LayoutControlItem11.Control = Me.Receptor_Nombre
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem12)
        Me.LayoutControlItem12.Control = Me.Receptor_Nint
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem13)
        Me.LayoutControlItem13.Control = Me.Receptor_Next
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem14)
        Me.LayoutControlItem14.Control = Me.Receptor_CP
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem15)
        Me.LayoutControlItem15.Control = Me.Recepto_Estado
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem16)
        Me.LayoutControlItem16.Control = Me.Receptor_Pais
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem28)
        Me.LayoutControlItem28.Control = Me.SubTotal
        Me.LayoutControlItem28.Text = "LayoutControlItem28"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem24)
        Me.LayoutControlItem24.Control = Me.Descuento
        Me.LayoutControlItem24.Text = "LayoutControlItem24"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem23)
        Me.LayoutControlItem23.Control = Me.IVA
        Me.LayoutControlItem23.Text = "LayoutControlItem23"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem25)
        Me.LayoutControlItem25.Control = Me.RetencionISR
        Me.LayoutControlItem25.Text = "LayoutControlItem25"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem26)
        Me.LayoutControlItem26.Control = Me.RetencionIVA
        Me.LayoutControlItem26.Text = "LayoutControlItem26"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem27)
        Me.LayoutControlItem27.Control = Me.TotalComprobante
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem17)
        Me.LayoutControlItem17.Control = Me.Fecha
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem18)
        Me.LayoutControlItem18.Control = Me.TipoComprobante
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem19)
        Me.LayoutControlItem19.Control = Me.SerieFolio
        Me.LayoutControlItem19.Text = "LayoutControlItem19"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem20)
        Me.LayoutControlItem20.Control = Me.UID
        Me.LayoutControlItem20.Text = "LayoutControlItem20"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem21)
        Me.LayoutControlItem21.Control = Me.CertificadoSAT
        Me.LayoutControlItem21.Text = "LayoutControlItem21"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem22)
        Me.LayoutControlItem22.Text = "LayoutControlItem22"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl1.Height = 200
        Me.LayoutControl1.Controls.Add(Me.Receptor_Pais)
        Me.LayoutControl1.Controls.Add(Me.Recepto_Estado)
        Me.LayoutControl1.Controls.Add(Me.Receptor_CP)
        Me.LayoutControl1.Controls.Add(Me.Receptor_Next)
        Me.LayoutControl1.Controls.Add(Me.Receptor_Nint)
        Me.LayoutControl1.Controls.Add(Me.Receptor_Nombre)
        Me.LayoutControl1.Controls.Add(Me.Receptor_Calle)
        Me.LayoutControl1.Controls.Add(Me.Emisor_PAis)
        Me.LayoutControl1.Controls.Add(Me.Emisor_Estado)
        Me.LayoutControl1.Controls.Add(Me.Receptor_RFC)
        Me.LayoutControl1.Controls.Add(Me.Emisor_CP)
        Me.LayoutControl1.Controls.Add(Me.Emisor_NE)
        Me.LayoutControl1.Controls.Add(Me.Emisor_NI)
        Me.LayoutControl1.Controls.Add(Me.Emisor_Calle)
        Me.LayoutControl1.Controls.Add(Me.Emisor_RFC)
        Me.LayoutControl1.Controls.Add(Me.Emisor_Nombre)
        Me.LayoutControl1.Controls.Add(Me.CertificadoSAT)
        Me.LayoutControl1.Controls.Add(Me.UID)
        Me.LayoutControl1.Controls.Add(Me.SerieFolio)
        Me.LayoutControl1.Controls.Add(Me.TipoComprobante)
        Me.LayoutControl1.Controls.Add(Me.Fecha)
        Me.LayoutControl1.Controls.Add(Me.TotalComprobante)
        Me.LayoutControl1.Controls.Add(Me.RetencionIVA)
        Me.LayoutControl1.Controls.Add(Me.RetencionISR)
        Me.LayoutControl1.Controls.Add(Me.IVA)
        Me.LayoutControl1.Controls.Add(Me.Descuento)
        Me.LayoutControl1.Controls.Add(Me.SubTotal)
        '
        'InvoiceForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "InvoiceForm"
        Me.Text = "InvoiceForm"
    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Receptor_Pais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Recepto_Estado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Receptor_CP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Receptor_Next As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Receptor_Nint As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Receptor_Nombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Receptor_Calle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_PAis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_Estado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Receptor_RFC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_CP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_NE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_NI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_Calle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_RFC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Emisor_Nombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CertificadoSAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SerieFolio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TipoComprobante As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fecha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalComprobante As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RetencionIVA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RetencionISR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IVA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Descuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SubTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Compras_ReportesDS As ElraDor.Compras_ReportesDS
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValorUnitario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoSistema As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colObjetoImpuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colBaseIVA As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
