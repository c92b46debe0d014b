Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FleetMapForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.MapControl1 = New DevExpress.XtraMap.MapControl()
        Me.ImageLayer1 = New DevExpress.XtraMap.ImageLayer()
        Me.BingMapDataProvider1 = New DevExpress.XtraMap.BingMapDataProvider()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.VectorLayer1 = New DevExpress.XtraMap.VectorItemsLayer()
        Me.MapItemStorage1 = New DevExpress.XtraMap.MapItemStorage()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA_Fleet = New ElraDor.SYSAVIA_Fleet()
        Me.LogGeoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDLog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCatalogo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaltitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaccuracy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaltitudeAccuracy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colheading = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colspeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltimestamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKilometraje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHorometro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComb_Litros = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComb_Importe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem6, Me.BarButtonItem10})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.DockManager1.Form = Me
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LogGeoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDLog, Me.colIDUser, Me.colIDCliente, Me.colIDCatalogo1, Me.colIDProducto, Me.colFecha, Me.collatitude, Me.collongitude, Me.colaltitude, Me.colaccuracy, Me.colaltitudeAccuracy, Me.colheading, Me.colspeed, Me.coltimestamp, Me.colRazon, Me.colKilometraje, Me.colHorometro, Me.colComb_Litros, Me.colComb_Importe, Me.colNombreCliente})
        Me.colIDLog.FieldName = "IDLog"
        Me.colIDLog.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colIDCatalogo1.FieldName = "IDCatalogo1"
        Me.colIDCatalogo1.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.collatitude.FieldName = "latitude"
        Me.collatitude.Visible = True
        Me.collongitude.FieldName = "longitude"
        Me.collongitude.Visible = True
        Me.colaltitude.FieldName = "altitude"
        Me.colaltitude.Visible = True
        Me.colaccuracy.FieldName = "accuracy"
        Me.colaccuracy.Visible = True
        Me.colaltitudeAccuracy.FieldName = "altitudeAccuracy"
        Me.colaltitudeAccuracy.Visible = True
        Me.colheading.FieldName = "heading"
        Me.colheading.Visible = True
        Me.colspeed.FieldName = "speed"
        Me.colspeed.Visible = True
        Me.coltimestamp.FieldName = "timestamp"
        Me.coltimestamp.Visible = True
        Me.colRazon.FieldName = "Razon"
        Me.colRazon.Visible = True
        Me.colKilometraje.FieldName = "Kilometraje"
        Me.colKilometraje.Visible = True
        Me.colHorometro.FieldName = "Horometro"
        Me.colHorometro.Visible = True
        Me.colComb_Litros.FieldName = "Comb_Litros"
        Me.colComb_Litros.Visible = True
        Me.colComb_Importe.FieldName = "Comb_Importe"
        Me.colComb_Importe.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.MapControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.VectorLayer1.Data = Me.MapItemStorage1
        '
        'FleetMapForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.MapControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "FleetMapForm"
        Me.Text = "FleetMapForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents MapControl1 As DevExpress.XtraMap.MapControl
    Friend WithEvents ImageLayer1 As DevExpress.XtraMap.ImageLayer
    Friend WithEvents BingMapDataProvider1 As DevExpress.XtraMap.BingMapDataProvider
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VectorLayer1 As DevExpress.XtraMap.VectorItemsLayer
    Friend WithEvents MapItemStorage1 As DevExpress.XtraMap.MapItemStorage
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA_Fleet As ElraDor.SYSAVIA_Fleet
    Friend WithEvents LogGeoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDLog As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCatalogo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaltitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaccuracy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaltitudeAccuracy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colheading As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colspeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltimestamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRazon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKilometraje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHorometro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComb_Litros As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComb_Importe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
