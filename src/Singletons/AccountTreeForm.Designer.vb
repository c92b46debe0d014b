Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountTreeForm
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

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.colEjer = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSubcuenta1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreCuenta = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colReg = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNivel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCódigo1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colNumDep = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNumSuc1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCodigo3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colAnual = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExtAnual = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.CUENTAS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYSAVIA = New ElraDor.TELLAZA()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA1 = New ElraDor.MbDataSet()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemTextEdit1
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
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
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemDateEdit1
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarEditItem1, Me.BarButtonItem2, Me.BarCheckItem1, Me.BarButtonItem3, Me.Status, Me.BarButtonItem4, Me.BarEditItem2, Me.BarStaticItem1, Me.BarButtonItem5})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemTextEdit1, Me.RepositoryItemProgressBar1, Me.RepositoryItemDateEdit1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarEditItem1, Me.BarButtonItem2, Me.BarCheckItem1, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem4, Me.BarEditItem2, Me.BarStaticItem1, Me.BarButtonItem5})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'TreeList1
        '
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colEjer, Me.colSubcuenta1, Me.colNombreCuenta, Me.colReg, Me.colNivel, Me.colCódigo1, Me.colNumDep, Me.colNumSuc1, Me.colCodigo2, Me.colCodigo3, Me.colAnual, Me.colPer1, Me.colPer2, Me.colPer3, Me.colPer4, Me.colPer5, Me.colPer6, Me.colPer7, Me.colPer8, Me.colPer9, Me.colPer10, Me.colPer11, Me.colPer12, Me.colExtAnual, Me.colExt1, Me.colExt2, Me.colExt3, Me.colExt4, Me.colExt5, Me.colExt6, Me.colExt7, Me.colExt8, Me.colExt9, Me.colExt10, Me.colExt11, Me.colExt12})
        Me.TreeList1.DataSource = Me.CUENTAS2BindingSource
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Name = "TreeList1"
        Me.colEjer.FieldName = "Ejer"
        Me.colEjer.Visible = True
        Me.colSubcuenta1.FieldName = "Subcuenta1"
        Me.colSubcuenta1.Visible = True
        Me.colNombreCuenta.FieldName = "NombreCuenta"
        Me.colNombreCuenta.Visible = True
        Me.colReg.FieldName = "Reg"
        Me.colReg.Visible = True
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.Visible = True
        Me.colCódigo1.FieldName = "Código1"
        Me.colCódigo1.Visible = True
        Me.colNumDep.FieldName = "NumDep"
        Me.colNumDep.Visible = True
        Me.colNumSuc1.FieldName = "NumSuc1"
        Me.colNumSuc1.Visible = True
        Me.colCodigo2.FieldName = "Codigo2"
        Me.colCodigo2.Visible = True
        Me.colCodigo3.FieldName = "Codigo3"
        Me.colCodigo3.Visible = True
        Me.colAnual.FieldName = "Anual"
        Me.colAnual.Visible = True
        Me.colPer1.FieldName = "Per1"
        Me.colPer1.Visible = True
        Me.colPer2.FieldName = "Per2"
        Me.colPer2.Visible = True
        Me.colPer3.FieldName = "Per3"
        Me.colPer3.Visible = True
        Me.colPer4.FieldName = "Per4"
        Me.colPer4.Visible = True
        Me.colPer5.FieldName = "Per5"
        Me.colPer5.Visible = True
        Me.colPer6.FieldName = "Per6"
        Me.colPer6.Visible = True
        Me.colPer7.FieldName = "Per7"
        Me.colPer7.Visible = True
        Me.colPer8.FieldName = "Per8"
        Me.colPer8.Visible = True
        Me.colPer9.FieldName = "Per9"
        Me.colPer9.Visible = True
        Me.colPer10.FieldName = "Per10"
        Me.colPer10.Visible = True
        Me.colPer11.FieldName = "Per11"
        Me.colPer11.Visible = True
        Me.colPer12.FieldName = "Per12"
        Me.colPer12.Visible = True
        Me.colExtAnual.FieldName = "ExtAnual"
        Me.colExtAnual.Visible = True
        Me.colExt1.FieldName = "Ext1"
        Me.colExt1.Visible = True
        Me.colExt2.FieldName = "Ext2"
        Me.colExt2.Visible = True
        Me.colExt3.FieldName = "Ext3"
        Me.colExt3.Visible = True
        Me.colExt4.FieldName = "Ext4"
        Me.colExt4.Visible = True
        Me.colExt5.FieldName = "Ext5"
        Me.colExt5.Visible = True
        Me.colExt6.FieldName = "Ext6"
        Me.colExt6.Visible = True
        Me.colExt7.FieldName = "Ext7"
        Me.colExt7.Visible = True
        Me.colExt8.FieldName = "Ext8"
        Me.colExt8.Visible = True
        Me.colExt9.FieldName = "Ext9"
        Me.colExt9.Visible = True
        Me.colExt10.FieldName = "Ext10"
        Me.colExt10.Visible = True
        Me.colExt11.FieldName = "Ext11"
        Me.colExt11.Visible = True
        Me.colExt12.FieldName = "Ext12"
        Me.colExt12.Visible = True
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.TreeList1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'AccountTreeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AccountTreeForm"
        Me.Text = "AccountTreeForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colEjer As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuenta1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colReg As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNivel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colNumDep As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCodigo3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExtAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSAVIA As ElraDor.TELLAZA
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA1 As ElraDor.MbDataSet
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
