Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class HotelRoomsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.HOTRoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDRoom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEdificio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPiso = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCamas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOcupantes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colActivo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoRoom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.HOTRoomsTiposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDTipoRoom1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoHabitacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdultos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNiños = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCamas1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCama = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJacuzzy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.HOTRoomsBindingSource.DataMember = "HOT_Rooms"
        Me.HOTRoomsBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTRoomsTiposBindingSource.DataMember = "HOT_Rooms_Tipos"
        Me.HOTRoomsTiposBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTRoomsBindingSource
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.ViewCollection.Add(Me.AdvBandedGridView1)
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HOTRoomsTiposBindingSource
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDRoom, Me.colNumero, Me.colEdificio, Me.colPiso, Me.colCamas, Me.colOcupantes, Me.colTipo, Me.colObservaciones, Me.colActivo, Me.colStatus, Me.colIDTipoRoom})
        Me.colIDRoom.FieldName = "IDRoom"
        Me.colIDRoom.Visible = True
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Visible = True
        Me.colEdificio.FieldName = "Edificio"
        Me.colEdificio.Visible = True
        Me.colPiso.FieldName = "Piso"
        Me.colPiso.Visible = True
        Me.colCamas.FieldName = "Camas"
        Me.colCamas.Visible = True
        Me.colOcupantes.FieldName = "Ocupantes"
        Me.colOcupantes.Visible = True
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colActivo.FieldName = "Activo"
        Me.colActivo.Visible = True
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Visible = True
        Me.colIDTipoRoom.FieldName = "IDTipoRoom"
        Me.colIDTipoRoom.Visible = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDTipoRoom1, Me.colTipoHabitacion, Me.colAdultos, Me.colNiños, Me.colCamas1, Me.colTipoCama, Me.colJacuzzy, Me.colVista})
        Me.colIDTipoRoom1.FieldName = "IDTipoRoom"
        Me.colIDTipoRoom1.Visible = True
        Me.colTipoHabitacion.FieldName = "TipoHabitacion"
        Me.colTipoHabitacion.Visible = True
        Me.colAdultos.FieldName = "Adultos"
        Me.colAdultos.Visible = True
        Me.colNiños.FieldName = "Niños"
        Me.colNiños.Visible = True
        Me.colCamas1.FieldName = "Camas"
        Me.colCamas1.Visible = True
        Me.colTipoCama.FieldName = "TipoCama"
        Me.colTipoCama.Visible = True
        Me.colJacuzzy.FieldName = "Jacuzzy"
        Me.colJacuzzy.Visible = True
        Me.colVista.FieldName = "Vista"
        Me.colVista.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XtraTabControl1.Height = 200
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        '
        'HotelRoomsForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "HotelRoomsForm"
        Me.Text = "HotelRoomsForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents HOTRoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDRoom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEdificio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPiso As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCamas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOcupantes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colActivo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoRoom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HOTRoomsTiposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDTipoRoom1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoHabitacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdultos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNiños As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCamas1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoCama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJacuzzy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
End Namespace
