Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckInChargesForm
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUIDSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.HOTCheckInInfoMovimientosBindingSource = New BindingSource(Me.components)
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ProductosBindingSource = New BindingSource(Me.components)
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.IDProductoEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ConceptoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ImporteEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CantidadEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.colMetodoPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.TotalEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PropinaEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ImporteTotalLbl = New DevExpress.XtraEditors.LabelControl()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.DockManager1.Form = Me
        Me.HOTCheckInInfoMovimientosBindingSource.DataMember = "HOT_CheckInInfoMovimientos"
        Me.HOTCheckInInfoMovimientosBindingSource.DataSource = Me.DS_HOTEL
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTCheckInInfoMovimientosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.IDProductoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "IDProducto", True))
        Me.ImporteEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Importe", True))
        Me.CantidadEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Cantidad", True))
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMovimiento, Me.colIDCheckIn, Me.colIDDocumento, Me.colTipoRelacion, Me.colConcepto, Me.colFecha, Me.colTipoMovimiento, Me.colNombreMovimiento, Me.colIDCliente, Me.colNombreCliente, Me.colRFC, Me.colEstado, Me.colUUIDSAT, Me.colImporte, Me.colMetodoPago})
        Me.colIDMovimiento.FieldName = "IDMovimiento"
        Me.colIDMovimiento.Visible = True
        Me.colIDCheckIn.FieldName = "IDCheckIn"
        Me.colIDCheckIn.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colUUIDSAT.FieldName = "UUIDSAT"
        Me.colUUIDSAT.Visible = True
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Visible = True
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.Visible = True
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Text = "LabelControl4"
        Me.IDProductoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Text = "LabelControl1"
        Me.ConceptoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Text = "LabelControl2"
        Me.ImporteEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Text = "LabelControl5"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.CantidadEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Text = "LabelControl3"
        Me.TotalEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Text = "LabelControl7"
        Me.PropinaEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Text = "LabelControl6"
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl9.Text = "LabelControl9"
        Me.ImporteTotalLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.ImporteTotalLbl.Text = "ImporteTotalLbl"
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.IDProductoEdit)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.ConceptoEdit)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.ImporteEdit)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.CantidadEdit)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TotalEdit)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.PropinaEdit)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.ImporteTotalLbl)
        '
        'CheckInChargesForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CheckInChargesForm"
        Me.Text = "CheckInChargesForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUIDSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HOTCheckInInfoMovimientosBindingSource As BindingSource
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource As BindingSource
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IDProductoEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ConceptoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImporteEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CantidadEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TotalEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PropinaEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImporteTotalLbl As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
