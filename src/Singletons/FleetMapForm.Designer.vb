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
