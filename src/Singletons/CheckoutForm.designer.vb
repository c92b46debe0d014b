Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckoutForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.CHEQUESBindingSource = New System.Windows.Forms.BindingSource()
        Me.GuardarBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CxCBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BackBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.TotalVentaLbl = New DevExpress.XtraEditors.LabelControl()
        Me.TotalCambioLbl = New DevExpress.XtraEditors.LabelControl()
        Me.TotalPagoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colUSDRecibidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SaldoEURLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SaldoCADLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SaldoUSDLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SaldoPesosLbl = New DevExpress.XtraEditors.LabelControl()
        Me.TotalEfectivoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'GuardarBtn
        '
        Me.GuardarBtn.Caption = "GuardarBtn"
        Me.GuardarBtn.Name = "GuardarBtn"
        '
        'CxCBtn
        '
        Me.CxCBtn.Caption = "CxCBtn"
        Me.CxCBtn.Name = "CxCBtn"
        '
        'BackBtn
        '
        Me.BackBtn.Caption = "BackBtn"
        Me.BackBtn.Name = "BackBtn"
        '
        'StatusA
        '
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Name = "StatusA"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.GuardarBtn, Me.CxCBtn, Me.BackBtn, Me.StatusA})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.GuardarBtn)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CxCBtn)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BackBtn)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.StatusA)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'CHEQUESBindingSource
        '
        Me.CHEQUESBindingSource.DataMember = "CHEQUES"
        Me.CHEQUESBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CHEQUESBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCategoria1, Me.colNValor5, Me.colImporte, Me.colNumeroCheque, Me.colMoneda, Me.colTipoCambio, Me.colValor1, Me.colCuentaBancaria, Me.colU_ID, Me.colNumSuc, Me.colUSDRecibidos})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.Name = "colCategoria1"
        Me.colCategoria1.Visible = True
        Me.colCategoria1.VisibleIndex = 0
        Me.colNValor5.FieldName = "NValor5"
        Me.colNValor5.Name = "colNValor5"
        Me.colNValor5.Visible = True
        Me.colNValor5.VisibleIndex = 1
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.Visible = True
        Me.colImporte.VisibleIndex = 2
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.Name = "colNumeroCheque"
        Me.colNumeroCheque.Visible = True
        Me.colNumeroCheque.VisibleIndex = 3
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.Visible = True
        Me.colMoneda.VisibleIndex = 4
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.Name = "colTipoCambio"
        Me.colTipoCambio.Visible = True
        Me.colTipoCambio.VisibleIndex = 5
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 6
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.Name = "colCuentaBancaria"
        Me.colCuentaBancaria.Visible = True
        Me.colCuentaBancaria.VisibleIndex = 7
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.Name = "colU_ID"
        Me.colU_ID.Visible = True
        Me.colU_ID.VisibleIndex = 8
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Name = "colNumSuc"
        Me.colNumSuc.Visible = True
        Me.colNumSuc.VisibleIndex = 9
        Me.colUSDRecibidos.FieldName = "USDRecibidos"
        Me.colUSDRecibidos.Name = "colUSDRecibidos"
        Me.colUSDRecibidos.Visible = True
        Me.colUSDRecibidos.VisibleIndex = 10
        '
        'TotalVentaLbl
        '
        Me.TotalVentaLbl.Text = "TotalVentaLbl"
        Me.TotalVentaLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalVentaLbl.Name = "TotalVentaLbl"
        '
        'TotalCambioLbl
        '
        Me.TotalCambioLbl.Text = "TotalCambioLbl"
        Me.TotalCambioLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalCambioLbl.Name = "TotalCambioLbl"
        '
        'TotalPagoLbl
        '
        Me.TotalPagoLbl.Text = "TotalPagoLbl"
        Me.TotalPagoLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalPagoLbl.Name = "TotalPagoLbl"
        '
        'SaldoEURLbl
        '
        Me.SaldoEURLbl.Text = "SaldoEURLbl"
        Me.SaldoEURLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.SaldoEURLbl.Name = "SaldoEURLbl"
        '
        'SaldoCADLbl
        '
        Me.SaldoCADLbl.Text = "SaldoCADLbl"
        Me.SaldoCADLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.SaldoCADLbl.Name = "SaldoCADLbl"
        '
        'SaldoUSDLbl
        '
        Me.SaldoUSDLbl.Text = "SaldoUSDLbl"
        Me.SaldoUSDLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.SaldoUSDLbl.Name = "SaldoUSDLbl"
        '
        'SaldoPesosLbl
        '
        Me.SaldoPesosLbl.Text = "SaldoPesosLbl"
        Me.SaldoPesosLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.SaldoPesosLbl.Name = "SaldoPesosLbl"
        '
        'TotalEfectivoLbl
        '
        Me.TotalEfectivoLbl.Text = "TotalEfectivoLbl"
        Me.TotalEfectivoLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalEfectivoLbl.Name = "TotalEfectivoLbl"
        '
        'CheckoutForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.TotalEfectivoLbl)
        Me.Controls.Add(Me.SaldoPesosLbl)
        Me.Controls.Add(Me.SaldoUSDLbl)
        Me.Controls.Add(Me.SaldoCADLbl)
        Me.Controls.Add(Me.SaldoEURLbl)
        Me.Controls.Add(Me.TotalPagoLbl)
        Me.Controls.Add(Me.TotalCambioLbl)
        Me.Controls.Add(Me.TotalVentaLbl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CheckoutForm"
        Me.Text = "CheckoutForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuardarBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CxCBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BackBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TotalVentaLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TotalCambioLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TotalPagoLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colUSDRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SaldoEURLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaldoCADLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaldoUSDLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaldoPesosLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TotalEfectivoLbl As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
