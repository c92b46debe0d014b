Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartOfAccountsForm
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

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeForm()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BuscarLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.SYSAVIA = New ElraDor.TELLAZA()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.CUENTAS2BindingSource = New BindingSource(Me.components)
        Me.colEjer = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreCuenta = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colGrupo = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldoInicialdeSubcuenta = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colReg = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNivel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCódigo1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colFechaAlta = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNumDep = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNumSuc1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSubcuenta1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.EjercicioEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colNumSuc2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA1 = New ElraDor.MbDataSet()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ClassISR = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.colMostrarEstadoFinanciero = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.AsynLoadCUENTAS1 = New System.ComponentModel.BackgroundWorker()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CUENTAS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colCodigo4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCodigo5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Codigo4Binding = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "TELLAZA"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA1
        '
        Me.SYSAVIA1.DataSetName = "MbDataSet"
        Me.SYSAVIA1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CUENTAS2BindingSource
        '
        Me.CUENTAS2BindingSource.DataMember = "CUENTAS2"
        Me.CUENTAS2BindingSource.DataSource = Me.SYSAVIA
        '
        'Catalogos1BindingSource
        '
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.SYSAVIA
        '
        'CUENTAS1BindingSource
        '
        Me.CUENTAS1BindingSource.DataMember = "CUENTAS1"
        Me.CUENTAS1BindingSource.DataSource = Me.SYSAVIA
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BuscarLabel
        '
        Me.BuscarLabel.Caption = "BuscarLabel"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'EjercicioEdit
        '
        Me.EjercicioEdit.Caption = "EjercicioEdit"
        Me.EjercicioEdit.Edit = Me.RepositoryItemComboBox1
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.Status, Me.BuscarLabel, Me.BarButtonItem4, Me.BarButtonItem5, Me.EjercicioEdit, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRadioGroup1, Me.RepositoryItemTextEdit1, Me.RepositoryItemProgressBar1, Me.RepositoryItemComboBox1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemComboBox2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.Status, Me.BuscarLabel, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.EjercicioEdit, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem10})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        '
        'TreeList1
        '
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colEjer, Me.colNombreCuenta, Me.colGrupo, Me.colSaldoInicialdeSubcuenta, Me.colReg, Me.colNivel, Me.colCódigo1, Me.colFechaAlta, Me.colNumDep, Me.colNumSuc1, Me.colCodigo2, Me.colCodigo3, Me.colSubcuenta1, Me.colNumSuc2, Me.colMostrarEstadoFinanciero, Me.colCodigo4, Me.colCodigo5, Me.colCodigo6, Me.colCodigo7, Me.colCodigo8, Me.colCodigo9, Me.colCodigo10, Me.TreeListColumn1})
        Me.TreeList1.DataSource = Me.CUENTAS2BindingSource
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Name = "TreeList1"
        Me.colEjer.FieldName = "Ejer"
        Me.colEjer.Visible = True
        Me.colNombreCuenta.FieldName = "NombreCuenta"
        Me.colNombreCuenta.Visible = True
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.Visible = True
        Me.colSaldoInicialdeSubcuenta.FieldName = "SaldoInicialdeSubcuenta"
        Me.colSaldoInicialdeSubcuenta.Visible = True
        Me.colReg.FieldName = "Reg"
        Me.colReg.Visible = True
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.Visible = True
        Me.colCódigo1.FieldName = "Código1"
        Me.colCódigo1.Visible = True
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colNumDep.FieldName = "NumDep"
        Me.colNumDep.Visible = True
        Me.colNumSuc1.FieldName = "NumSuc1"
        Me.colNumSuc1.Visible = True
        Me.colCodigo2.FieldName = "Codigo2"
        Me.colCodigo2.Visible = True
        Me.colCodigo3.FieldName = "Codigo3"
        Me.colCodigo3.Visible = True
        Me.colSubcuenta1.FieldName = "Subcuenta1"
        Me.colSubcuenta1.Visible = True
        Me.colNumSuc2.FieldName = "NumSuc2"
        Me.colNumSuc2.Visible = True
        Me.colMostrarEstadoFinanciero.FieldName = "MostrarEstadoFinanciero"
        Me.colMostrarEstadoFinanciero.Visible = True
        Me.colCodigo4.FieldName = "Codigo4"
        Me.colCodigo4.Visible = True
        Me.colCodigo5.FieldName = "Codigo5"
        Me.colCodigo5.Visible = True
        Me.colCodigo6.FieldName = "Codigo6"
        Me.colCodigo6.Visible = True
        Me.colCodigo7.FieldName = "Codigo7"
        Me.colCodigo7.Visible = True
        Me.colCodigo8.FieldName = "Codigo8"
        Me.colCodigo8.Visible = True
        Me.colCodigo9.FieldName = "Codigo9"
        Me.colCodigo9.Visible = True
        Me.colCodigo10.FieldName = "Codigo10"
        Me.colCodigo10.Visible = True
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.PanelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TreeList1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.RadioGroup1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ChartOfAccountsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChartOfAccountsForm"
        Me.Text = "ChartOfAccountsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BuscarLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents SYSAVIA As ElraDor.TELLAZA
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents CUENTAS2BindingSource As BindingSource
    Friend WithEvents colEjer As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colGrupo As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldoInicialdeSubcuenta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colReg As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNivel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumDep As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuenta1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents EjercicioEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colNumSuc2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA1 As ElraDor.MbDataSet
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ClassISR As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colMostrarEstadoFinanciero As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents AsynLoadCUENTAS1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CUENTAS1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCodigo4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCodigo5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Codigo4Binding As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
End Namespace
