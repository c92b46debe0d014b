Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ContractStagesForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.ContratosDS = New ElraDor.ContratosDS()
        Me.CONTRATOSEtapasBindingSource = New System.Windows.Forms.BindingSource()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CONTRATOSTiposContratosBindingSource = New System.Windows.Forms.BindingSource()
        Me.CONTRATOS_TiposContratosTableAdapter = New Singletons.ContractItemTableAdapter()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDEtapa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroEtapa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreEtapa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colClasificacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDAutoridadValida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDAutoridadAutoriza = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEtapaAnterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAccionSistema = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CONTRATOSEtapasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDEtapa, Me.colNumeroEtapa, Me.colIDTipoContrato, Me.colNombreEtapa, Me.colDescripcion, Me.colClasificacion, Me.colArea, Me.colIDAutoridadValida, Me.colIDAutoridadAutoriza, Me.colIDEtapaAnterior, Me.colAccionSistema})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDEtapa.FieldName = "IDEtapa"
        Me.colIDEtapa.Name = "colIDEtapa"
        Me.colIDEtapa.Visible = True
        Me.colIDEtapa.VisibleIndex = 0
        Me.colNumeroEtapa.FieldName = "NumeroEtapa"
        Me.colNumeroEtapa.Name = "colNumeroEtapa"
        Me.colNumeroEtapa.Visible = True
        Me.colNumeroEtapa.VisibleIndex = 1
        Me.colIDTipoContrato.FieldName = "IDTipoContrato"
        Me.colIDTipoContrato.Name = "colIDTipoContrato"
        Me.colIDTipoContrato.Visible = True
        Me.colIDTipoContrato.VisibleIndex = 2
        Me.colNombreEtapa.FieldName = "NombreEtapa"
        Me.colNombreEtapa.Name = "colNombreEtapa"
        Me.colNombreEtapa.Visible = True
        Me.colNombreEtapa.VisibleIndex = 3
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 4
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.Name = "colClasificacion"
        Me.colClasificacion.Visible = True
        Me.colClasificacion.VisibleIndex = 5
        Me.colArea.FieldName = "Area"
        Me.colArea.Name = "colArea"
        Me.colArea.Visible = True
        Me.colArea.VisibleIndex = 6
        Me.colIDAutoridadValida.FieldName = "IDAutoridadValida"
        Me.colIDAutoridadValida.Name = "colIDAutoridadValida"
        Me.colIDAutoridadValida.Visible = True
        Me.colIDAutoridadValida.VisibleIndex = 7
        Me.colIDAutoridadAutoriza.FieldName = "IDAutoridadAutoriza"
        Me.colIDAutoridadAutoriza.Name = "colIDAutoridadAutoriza"
        Me.colIDAutoridadAutoriza.Visible = True
        Me.colIDAutoridadAutoriza.VisibleIndex = 8
        Me.colIDEtapaAnterior.FieldName = "IDEtapaAnterior"
        Me.colIDEtapaAnterior.Name = "colIDEtapaAnterior"
        Me.colIDEtapaAnterior.Visible = True
        Me.colIDEtapaAnterior.VisibleIndex = 9
        Me.colAccionSistema.FieldName = "AccionSistema"
        Me.colAccionSistema.Name = "colAccionSistema"
        Me.colAccionSistema.Visible = True
        Me.colAccionSistema.VisibleIndex = 10
        '
        'ContractStagesForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ContractStagesForm"
        Me.Text = "ContractStagesForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ContratosDS As ElraDor.ContratosDS
    Friend WithEvents CONTRATOSEtapasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CONTRATOSTiposContratosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTRATOS_TiposContratosTableAdapter As Singletons.ContractItemTableAdapter
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDEtapa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroEtapa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreEtapa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colClasificacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDAutoridadValida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDAutoridadAutoriza As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEtapaAnterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAccionSistema As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
End Class
End Namespace
