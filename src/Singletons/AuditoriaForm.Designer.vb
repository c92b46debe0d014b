Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditoriaForm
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Auditoria_DS = New ElraDor.Auditoria_DS()
        Me.AUDITORIAMuestrasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDAuditoriaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaRevisadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDAuditoria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaRevisado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.AUDITORIAPruebasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDAuditoriaPrueba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDAuditoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePrueba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMRUEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit()
        Me.colResultadoPrueba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colFechaRegistro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaPrueba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArchivoBytes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoPrueba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUserValidado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaProgramada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AUDITORIATiposPruebaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.AUDITORIAMuestrasBindingSource.DataMember = "AUDITORIA_Muestras"
        Me.AUDITORIAMuestrasBindingSource.DataSource = Me.Auditoria_DS
        Me.AUDITORIAPruebasBindingSource.DataMember = "AUDITORIA_Pruebas"
        Me.AUDITORIAPruebasBindingSource.DataSource = Me.Auditoria_DS
        Me.AUDITORIATiposPruebaBindingSource.DataMember = "AUDITORIA_TiposPrueba"
        Me.AUDITORIATiposPruebaBindingSource.DataSource = Me.Auditoria_DS
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AUDITORIAPruebasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemMRUEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemMemoEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemRadioGroup1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemSpinEdit1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAuditoriaPrueba, Me.colIDAuditoria, Me.colNombrePrueba, Me.colResultadoPrueba, Me.colFechaRegistro, Me.colFechaPrueba, Me.colArchivoBytes, Me.colTipoPrueba, Me.colIDUser, Me.colIDUserValidado, Me.colFechaProgramada, Me.colFecha1, Me.colFecha2, Me.colValor1, Me.colValor2, Me.colNValor1, Me.colNValor2})
        Me.colIDAuditoriaPrueba.FieldName = "IDAuditoriaPrueba"
        Me.colIDAuditoriaPrueba.Visible = True
        Me.colIDAuditoria.FieldName = "IDAuditoria"
        Me.colIDAuditoria.Visible = True
        Me.colNombrePrueba.FieldName = "NombrePrueba"
        Me.colNombrePrueba.Visible = True
        Me.colResultadoPrueba.FieldName = "ResultadoPrueba"
        Me.colResultadoPrueba.Visible = True
        Me.colFechaRegistro.FieldName = "FechaRegistro"
        Me.colFechaRegistro.Visible = True
        Me.colFechaPrueba.FieldName = "FechaPrueba"
        Me.colFechaPrueba.Visible = True
        Me.colArchivoBytes.FieldName = "ArchivoBytes"
        Me.colArchivoBytes.Visible = True
        Me.colTipoPrueba.FieldName = "TipoPrueba"
        Me.colTipoPrueba.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colIDUserValidado.FieldName = "IDUserValidado"
        Me.colIDUserValidado.Visible = True
        Me.colFechaProgramada.FieldName = "FechaProgramada"
        Me.colFechaProgramada.Visible = True
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.Visible = True
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.Visible = True
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Visible = True
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Visible = True
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDAuditoria)
        Me.ItemForIDAuditoria.Control = Me.IDAuditoriaSpinEdit
        Me.ItemForIDAuditoria.Text = "ItemForIDAuditoria"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFechaRevisado)
        Me.ItemForFechaRevisado.Control = Me.FechaRevisadoDateEdit
        Me.ItemForFechaRevisado.Text = "ItemForFechaRevisado"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem1)
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlGroup1.Items.Add(Me.LayoutControlItem2)
        Me.LayoutControlItem2.Control = Me.TextEdit2
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.DataLayoutControl1)
        Me.DataLayoutControl1.Controls.Add(Me.IDAuditoriaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaRevisadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        '
        'AuditoriaForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AuditoriaForm"
        Me.Text = "AuditoriaForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Auditoria_DS As ElraDor.Auditoria_DS
    Friend WithEvents AUDITORIAMuestrasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDAuditoriaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaRevisadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDAuditoria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaRevisado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AUDITORIAPruebasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDAuditoriaPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDAuditoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMRUEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit
    Friend WithEvents colResultadoPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colFechaRegistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArchivoBytes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUserValidado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaProgramada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AUDITORIATiposPruebaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
