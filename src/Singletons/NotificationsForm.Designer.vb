Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotificationsForm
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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents DataSet1_Principal As ElraDor.DataSet1_Principal
    Friend WithEvents NotificacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDNotificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParaUsuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParaArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParaSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMensaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colAsunto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrarCada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoNotifiacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDNotificacionSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaDesdeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaHastaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AsuntoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFileTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MostrarCadaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TipoNotifiacionSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents EmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RutaFile5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDChequeSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ParaAreaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ParaSucursalLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MensajeMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ItemForRutaFile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRutaFile5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDNotificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForAsunto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMensaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForParaUsuario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDe As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParaArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParaSucursal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForMostrarCada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaDesde As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaHasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoNotifiacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ParaUsuarioLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NewBinding As System.Windows.Forms.BindingSource
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents USUARIOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1_NewData As ElraDor.DataSet1_Principal
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
