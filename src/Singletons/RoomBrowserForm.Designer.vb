Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RoomBrowserForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.HOTRoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_HOTEL = New Global.ElraDor.DS_HOTEL()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colIDRoom = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colNumero = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colPiso = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colEdificio = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCamas = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colOcupantes = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colTipo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colActivo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colIDTipoRoom = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TipoHabitacion = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.EstadoHabitacion = New DevExpress.XtraGrid.Columns.TileViewColumn()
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
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTRoomsBindingSource
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.ViewCollection.Add(Me.TileView1)
        Me.TileView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDRoom, Me.colNumero, Me.colPiso, Me.colEdificio, Me.colCamas, Me.colOcupantes, Me.colTipo, Me.colObservaciones, Me.colActivo, Me.colStatus, Me.colIDTipoRoom, Me.TipoHabitacion, Me.EstadoHabitacion})
        Me.colIDRoom.FieldName = "IDRoom"
        Me.colIDRoom.Visible = True
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Visible = True
        Me.colPiso.FieldName = "Piso"
        Me.colPiso.Visible = True
        Me.colEdificio.FieldName = "Edificio"
        Me.colEdificio.Visible = True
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
        Me.TipoHabitacion.Caption = "TipoHabitacion"
        Me.TipoHabitacion.Visible = True
        Me.EstadoHabitacion.Caption = "EstadoHabitacion"
        Me.EstadoHabitacion.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'RoomBrowserForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "RoomBrowserForm"
        Me.Text = "RoomBrowserForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents HOTRoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_HOTEL As Global.ElraDor.DS_HOTEL
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colIDRoom As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colNumero As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colPiso As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colEdificio As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCamas As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colOcupantes As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colActivo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colIDTipoRoom As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TipoHabitacion As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents EstadoHabitacion As DevExpress.XtraGrid.Columns.TileViewColumn
End Class
End Namespace
