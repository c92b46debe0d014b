Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceListForm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Reportes = New ElraDor.Reportes()
        Me.ProductosClientesPreciosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDPrecioLista = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaInicio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFinaliza = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinimoUnidades = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinimoPesos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinimoPesosGlobal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'Reportes
        '
        Me.Reportes.DataSetName = "Reportes"
        Me.Reportes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosClientesPreciosBindingSource
        '
        Me.ProductosClientesPreciosBindingSource.DataMember = "Productos_Clientes_Precios"
        Me.ProductosClientesPreciosBindingSource.DataSource = Me.Reportes
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SYSAVIA
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.Status, Me.BarButtonItem5})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemDateEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem4, Me.Status, Me.BarButtonItem5})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosClientesPreciosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDPrecioLista, Me.colIDCliente, Me.colIDProducto, Me.colFechaInicio, Me.colFechaFinaliza, Me.colPrecioVenta, Me.colPrecioVenta1, Me.colPrecioVenta2, Me.colPrecioVenta3, Me.colPrecioVenta4, Me.colPrecioVenta5, Me.colPrecioVenta6, Me.colPrecioVenta7, Me.colPrecioVenta8, Me.colPrecioVenta9, Me.colPrecioVenta10, Me.colDescuento, Me.colDescuento1, Me.colDescuento2, Me.colDescuento3, Me.colDescuento4, Me.colDescuento5, Me.colDescuento6, Me.colDescuento7, Me.colDescuento8, Me.colDescuento9, Me.colDescuento10, Me.colMinimoUnidades, Me.colMinimoPesos, Me.colMinimoPesosGlobal, Me.BandedGridColumn1, Me.BandedGridColumn2})
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.colIDPrecioLista.FieldName = "IDPrecioLista"
        Me.colIDPrecioLista.VisibleIndex = 0
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.VisibleIndex = 1
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 2
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.VisibleIndex = 3
        Me.colFechaFinaliza.FieldName = "FechaFinaliza"
        Me.colFechaFinaliza.VisibleIndex = 4
        Me.colPrecioVenta.FieldName = "PrecioVenta"
        Me.colPrecioVenta.VisibleIndex = 5
        Me.colPrecioVenta1.FieldName = "PrecioVenta1"
        Me.colPrecioVenta1.VisibleIndex = 6
        Me.colPrecioVenta2.FieldName = "PrecioVenta2"
        Me.colPrecioVenta2.VisibleIndex = 7
        Me.colPrecioVenta3.FieldName = "PrecioVenta3"
        Me.colPrecioVenta3.VisibleIndex = 8
        Me.colPrecioVenta4.FieldName = "PrecioVenta4"
        Me.colPrecioVenta4.VisibleIndex = 9
        Me.colPrecioVenta5.FieldName = "PrecioVenta5"
        Me.colPrecioVenta5.VisibleIndex = 10
        Me.colPrecioVenta6.FieldName = "PrecioVenta6"
        Me.colPrecioVenta6.VisibleIndex = 11
        Me.colPrecioVenta7.FieldName = "PrecioVenta7"
        Me.colPrecioVenta7.VisibleIndex = 12
        Me.colPrecioVenta8.FieldName = "PrecioVenta8"
        Me.colPrecioVenta8.VisibleIndex = 13
        Me.colPrecioVenta9.FieldName = "PrecioVenta9"
        Me.colPrecioVenta9.VisibleIndex = 14
        Me.colPrecioVenta10.FieldName = "PrecioVenta10"
        Me.colPrecioVenta10.VisibleIndex = 15
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.VisibleIndex = 16
        Me.colDescuento1.FieldName = "Descuento1"
        Me.colDescuento1.VisibleIndex = 17
        Me.colDescuento2.FieldName = "Descuento2"
        Me.colDescuento2.VisibleIndex = 18
        Me.colDescuento3.FieldName = "Descuento3"
        Me.colDescuento3.VisibleIndex = 19
        Me.colDescuento4.FieldName = "Descuento4"
        Me.colDescuento4.VisibleIndex = 20
        Me.colDescuento5.FieldName = "Descuento5"
        Me.colDescuento5.VisibleIndex = 21
        Me.colDescuento6.FieldName = "Descuento6"
        Me.colDescuento6.VisibleIndex = 22
        Me.colDescuento7.FieldName = "Descuento7"
        Me.colDescuento7.VisibleIndex = 23
        Me.colDescuento8.FieldName = "Descuento8"
        Me.colDescuento8.VisibleIndex = 24
        Me.colDescuento9.FieldName = "Descuento9"
        Me.colDescuento9.VisibleIndex = 25
        Me.colDescuento10.FieldName = "Descuento10"
        Me.colDescuento10.VisibleIndex = 26
        Me.colMinimoUnidades.FieldName = "MinimoUnidades"
        Me.colMinimoUnidades.VisibleIndex = 27
        Me.colMinimoPesos.FieldName = "MinimoPesos"
        Me.colMinimoPesos.VisibleIndex = 28
        Me.colMinimoPesosGlobal.FieldName = "MinimoPesosGlobal"
        Me.colMinimoPesosGlobal.VisibleIndex = 29
        '
        'PriceListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PriceListForm"
        Me.Text = "PriceListForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents ProductosClientesPreciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDPrecioLista As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFinaliza As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinimoUnidades As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinimoPesos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinimoPesosGlobal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
