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
