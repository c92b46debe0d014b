Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisitorLogForm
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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents SeguridadDS As ElraDor.SeguridadDS
    Friend WithEvents SEGURIDADRegistrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDEventoCaseta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSuite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombres As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApellidoPaterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApellidoMaterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEvento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionArchivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcompañante1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcompañante2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcompañante3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisitaMotivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisitaPersona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGafete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoPlaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoModelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCompleto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatusBarX As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StatusPlacaLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusVigenciaLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimerStatus As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
