Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditSampleForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.Auditoria_DS = New ElraDor.Auditoria_DS()
        Me.AUDITORIAMuestrasUUIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDAuditoriaUUID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocDetalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaRegistro = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRevisadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRechaRevisado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoValidacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemMRUEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit()
        Me.colIDCedula = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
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
        Me.AUDITORIAMuestrasUUIDBindingSource.DataMember = "AUDITORIA_Muestras_UUID"
        Me.AUDITORIAMuestrasUUIDBindingSource.DataSource = Me.Auditoria_DS
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AUDITORIAMuestrasUUIDBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemMRUEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemMemoEdit1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAuditoriaUUID, Me.colIDDocDetalle, Me.colFechaRegistro, Me.colRevisadoPor, Me.colRechaRevisado, Me.colTipoValidacion, Me.colIDCedula, Me.colObservaciones})
        Me.colIDAuditoriaUUID.FieldName = "IDAuditoriaUUID"
        Me.colIDAuditoriaUUID.Visible = True
        Me.colIDDocDetalle.FieldName = "IDDocDetalle"
        Me.colIDDocDetalle.Visible = True
        Me.colFechaRegistro.FieldName = "FechaRegistro"
        Me.colFechaRegistro.Visible = True
        Me.colRevisadoPor.FieldName = "RevisadoPor"
        Me.colRevisadoPor.Visible = True
        Me.colRechaRevisado.FieldName = "RechaRevisado"
        Me.colRechaRevisado.Visible = True
        Me.colTipoValidacion.FieldName = "TipoValidacion"
        Me.colTipoValidacion.Visible = True
        Me.colIDCedula.FieldName = "IDCedula"
        Me.colIDCedula.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'AuditSampleForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AuditSampleForm"
        Me.Text = "AuditSampleForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents Auditoria_DS As ElraDor.Auditoria_DS
    Friend WithEvents AUDITORIAMuestrasUUIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDAuditoriaUUID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocDetalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaRegistro As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRevisadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRechaRevisado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoValidacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemMRUEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit
    Friend WithEvents colIDCedula As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
End Class
End Namespace
