Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TariffForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.HOTTarifasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDTarifa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoRoom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colIsTarifaAgencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioPorPersona = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioTiple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.HOTRoomsTiposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPrecioLunesSencilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioLunesDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioLunesTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioLunesCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMartesSencilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMartesDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMartesTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMartesCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMiercolesSencilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMiercolesDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMiercolesTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioMiercolesCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioJuevesSencilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioJuevesDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioJuevesTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioJuevesCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioViernesSencilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioViernesDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioViernesTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioViernesCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioSabadoSencilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioSabadoDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioSabadoTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioSabadoCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioDomingoSensilla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioDomingoDoble = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioDomingoTriple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioDomingoCuadruple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDescripcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDProductoDesayunoCompleto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDProductoLlamadas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.HOTTarifasBindingSource.DataMember = "HOT_Tarifas"
        Me.HOTTarifasBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTRoomsTiposBindingSource.DataMember = "HOT_Rooms_Tipos"
        Me.HOTRoomsTiposBindingSource.DataSource = Me.DS_HOTEL
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTTarifasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDTarifa, Me.colIDTipoRoom, Me.colIsTarifaAgencia, Me.colPrecioPorPersona, Me.colPrecioDoble, Me.colPrecioTiple, Me.colPrecioCuadruple, Me.colDesde, Me.colHasta, Me.colIDProducto, Me.colMoneda, Me.colPrecioLunesSencilla, Me.colPrecioLunesDoble, Me.colPrecioLunesTriple, Me.colPrecioLunesCuadruple, Me.colPrecioMartesSencilla, Me.colPrecioMartesDoble, Me.colPrecioMartesTriple, Me.colPrecioMartesCuadruple, Me.colPrecioMiercolesSencilla, Me.colPrecioMiercolesDoble, Me.colPrecioMiercolesTriple, Me.colPrecioMiercolesCuadruple, Me.colPrecioJuevesSencilla, Me.colPrecioJuevesDoble, Me.colPrecioJuevesTriple, Me.colPrecioJuevesCuadruple, Me.colPrecioViernesSencilla, Me.colPrecioViernesDoble, Me.colPrecioViernesTriple, Me.colPrecioViernesCuadruple, Me.colPrecioSabadoSencilla, Me.colPrecioSabadoDoble, Me.colPrecioSabadoTriple, Me.colPrecioSabadoCuadruple, Me.colPrecioDomingoSensilla, Me.colPrecioDomingoDoble, Me.colPrecioDomingoTriple, Me.colPrecioDomingoCuadruple, Me.colDescripcion, Me.colIDProductoDesayunoCompleto, Me.colIDProductoLlamadas})
        Me.colIDTarifa.FieldName = "IDTarifa"
        Me.colIDTarifa.Visible = True
        Me.colIDTipoRoom.FieldName = "IDTipoRoom"
        Me.colIDTipoRoom.Visible = True
        Me.colIsTarifaAgencia.FieldName = "IsTarifaAgencia"
        Me.colIsTarifaAgencia.Visible = True
        Me.colPrecioPorPersona.FieldName = "PrecioPorPersona"
        Me.colPrecioPorPersona.Visible = True
        Me.colPrecioDoble.FieldName = "PrecioDoble"
        Me.colPrecioDoble.Visible = True
        Me.colPrecioTiple.FieldName = "PrecioTiple"
        Me.colPrecioTiple.Visible = True
        Me.colPrecioCuadruple.FieldName = "PrecioCuadruple"
        Me.colPrecioCuadruple.Visible = True
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.Visible = True
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.colPrecioLunesSencilla.FieldName = "PrecioLunesSencilla"
        Me.colPrecioLunesSencilla.Visible = True
        Me.colPrecioLunesDoble.FieldName = "PrecioLunesDoble"
        Me.colPrecioLunesDoble.Visible = True
        Me.colPrecioLunesTriple.FieldName = "PrecioLunesTriple"
        Me.colPrecioLunesTriple.Visible = True
        Me.colPrecioLunesCuadruple.FieldName = "PrecioLunesCuadruple"
        Me.colPrecioLunesCuadruple.Visible = True
        Me.colPrecioMartesSencilla.FieldName = "PrecioMartesSencilla"
        Me.colPrecioMartesSencilla.Visible = True
        Me.colPrecioMartesDoble.FieldName = "PrecioMartesDoble"
        Me.colPrecioMartesDoble.Visible = True
        Me.colPrecioMartesTriple.FieldName = "PrecioMartesTriple"
        Me.colPrecioMartesTriple.Visible = True
        Me.colPrecioMartesCuadruple.FieldName = "PrecioMartesCuadruple"
        Me.colPrecioMartesCuadruple.Visible = True
        Me.colPrecioMiercolesSencilla.FieldName = "PrecioMiercolesSencilla"
        Me.colPrecioMiercolesSencilla.Visible = True
        Me.colPrecioMiercolesDoble.FieldName = "PrecioMiercolesDoble"
        Me.colPrecioMiercolesDoble.Visible = True
        Me.colPrecioMiercolesTriple.FieldName = "PrecioMiercolesTriple"
        Me.colPrecioMiercolesTriple.Visible = True
        Me.colPrecioMiercolesCuadruple.FieldName = "PrecioMiercolesCuadruple"
        Me.colPrecioMiercolesCuadruple.Visible = True
        Me.colPrecioJuevesSencilla.FieldName = "PrecioJuevesSencilla"
        Me.colPrecioJuevesSencilla.Visible = True
        Me.colPrecioJuevesDoble.FieldName = "PrecioJuevesDoble"
        Me.colPrecioJuevesDoble.Visible = True
        Me.colPrecioJuevesTriple.FieldName = "PrecioJuevesTriple"
        Me.colPrecioJuevesTriple.Visible = True
        Me.colPrecioJuevesCuadruple.FieldName = "PrecioJuevesCuadruple"
        Me.colPrecioJuevesCuadruple.Visible = True
        Me.colPrecioViernesSencilla.FieldName = "PrecioViernesSencilla"
        Me.colPrecioViernesSencilla.Visible = True
        Me.colPrecioViernesDoble.FieldName = "PrecioViernesDoble"
        Me.colPrecioViernesDoble.Visible = True
        Me.colPrecioViernesTriple.FieldName = "PrecioViernesTriple"
        Me.colPrecioViernesTriple.Visible = True
        Me.colPrecioViernesCuadruple.FieldName = "PrecioViernesCuadruple"
        Me.colPrecioViernesCuadruple.Visible = True
        Me.colPrecioSabadoSencilla.FieldName = "PrecioSabadoSencilla"
        Me.colPrecioSabadoSencilla.Visible = True
        Me.colPrecioSabadoDoble.FieldName = "PrecioSabadoDoble"
        Me.colPrecioSabadoDoble.Visible = True
        Me.colPrecioSabadoTriple.FieldName = "PrecioSabadoTriple"
        Me.colPrecioSabadoTriple.Visible = True
        Me.colPrecioSabadoCuadruple.FieldName = "PrecioSabadoCuadruple"
        Me.colPrecioSabadoCuadruple.Visible = True
        Me.colPrecioDomingoSensilla.FieldName = "PrecioDomingoSensilla"
        Me.colPrecioDomingoSensilla.Visible = True
        Me.colPrecioDomingoDoble.FieldName = "PrecioDomingoDoble"
        Me.colPrecioDomingoDoble.Visible = True
        Me.colPrecioDomingoTriple.FieldName = "PrecioDomingoTriple"
        Me.colPrecioDomingoTriple.Visible = True
        Me.colPrecioDomingoCuadruple.FieldName = "PrecioDomingoCuadruple"
        Me.colPrecioDomingoCuadruple.Visible = True
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Visible = True
        Me.colIDProductoDesayunoCompleto.FieldName = "IDProductoDesayunoCompleto"
        Me.colIDProductoDesayunoCompleto.Visible = True
        Me.colIDProductoLlamadas.FieldName = "IDProductoLlamadas"
        Me.colIDProductoLlamadas.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'TariffForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "TariffForm"
        Me.Text = "TariffForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents HOTTarifasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDTarifa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoRoom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colIsTarifaAgencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioPorPersona As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioTiple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents HOTRoomsTiposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPrecioLunesSencilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioLunesDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioLunesTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioLunesCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMartesSencilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMartesDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMartesTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMartesCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMiercolesSencilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMiercolesDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMiercolesTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioMiercolesCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioJuevesSencilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioJuevesDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioJuevesTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioJuevesCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioViernesSencilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioViernesDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioViernesTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioViernesCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioSabadoSencilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioSabadoDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioSabadoTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioSabadoCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioDomingoSensilla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioDomingoDoble As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioDomingoTriple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioDomingoCuadruple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDProductoDesayunoCompleto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDProductoLlamadas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
