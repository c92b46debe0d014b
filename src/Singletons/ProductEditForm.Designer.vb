Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductEditForm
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
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DSFarm = New ElraDor.DSFarm()
        Me.FARMGruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMLineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMFormasFarmaceuticasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FARMGramajesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDLineaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDFormaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDGramajeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GrupoEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.IDProductoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.NombreProductoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PrecioEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.UnidadSATEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ProductoSATEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IVAEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.NombreComercialEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MarcaEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDSalLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ControlSeguimientoEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PresentacionEquivalenteCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CantidadEquivalenteEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PesoNetoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PesoBrutoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'DSFarm
        '
        Me.DSFarm.DataSetName = "DSFarm"
        Me.DSFarm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FARMGruposBindingSource
        '
        Me.FARMGruposBindingSource.DataMember = "FARM_Grupos"
        Me.FARMGruposBindingSource.DataSource = Me.DSFarm
        '
        'FARMFormasFarmaceuticasBindingSource
        '
        Me.FARMFormasFarmaceuticasBindingSource.DataMember = "FARM_FormasFarmaceuticas"
        Me.FARMFormasFarmaceuticasBindingSource.DataSource = Me.DSFarm
        '
        'FARMGramajesBindingSource
        '
        Me.FARMGramajesBindingSource.DataMember = "FARM_Gramajes"
        Me.FARMGramajesBindingSource.DataSource = Me.DSFarm
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDSal, Me.colNombreSal})
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.colIDSal.FieldName = "IDSal"
        Me.colIDSal.VisibleIndex = 0
        Me.colNombreSal.FieldName = "NombreSal"
        Me.colNombreSal.VisibleIndex = 1
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.IDLineaLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.IDFormaLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.IDGramajeLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.GrupoEdit)
        Me.LayoutControl1.Controls.Add(Me.IDProductoEdit)
        Me.LayoutControl1.Controls.Add(Me.NombreProductoEdit)
        Me.LayoutControl1.Controls.Add(Me.PrecioEdit)
        Me.LayoutControl1.Controls.Add(Me.UnidadSATEdit)
        Me.LayoutControl1.Controls.Add(Me.ProductoSATEdit)
        Me.LayoutControl1.Controls.Add(Me.IVAEdit)
        Me.LayoutControl1.Controls.Add(Me.NombreComercialEdit)
        Me.LayoutControl1.Controls.Add(Me.MarcaEdit)
        Me.LayoutControl1.Controls.Add(Me.IDSalLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.ControlSeguimientoEdit)
        Me.LayoutControl1.Controls.Add(Me.PresentacionEquivalenteCombo)
        Me.LayoutControl1.Controls.Add(Me.CantidadEquivalenteEdit)
        Me.LayoutControl1.Controls.Add(Me.PesoNetoEdit)
        Me.LayoutControl1.Controls.Add(Me.PesoBrutoEdit)
        Me.LayoutControl1.Root = Me.Root
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem6, Me.LayoutControlItem2, Me.LayoutControlItem16, Me.LayoutControlItem15, Me.LayoutControlItem17, Me.LayoutControlItem18})
        Me.LayoutControlItem1.Control = Me.IDLineaLookUpEdit
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "IDLinea"
        Me.LayoutControlItem3.Control = Me.IDFormaLookUpEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "IDForma"
        Me.LayoutControlItem4.Control = Me.IDGramajeLookUpEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "IDGramaje"
        Me.LayoutControlItem5.Control = Me.GrupoEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "GrupoEdit"
        Me.LayoutControlItem8.Control = Me.IDProductoEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Text = "IDProductoEdit"
        Me.LayoutControlItem7.Control = Me.NombreProductoEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "NombreProductoEdit"
        Me.LayoutControlItem9.Control = Me.PrecioEdit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Text = "PrecioEdit"
        Me.LayoutControlItem10.Control = Me.UnidadSATEdit
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Text = "UnidadSATEdit"
        Me.LayoutControlItem11.Control = Me.ProductoSATEdit
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Text = "ProductoSATEdit"
        Me.LayoutControlItem12.Control = Me.IVAEdit
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 216)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Text = "IVAEdit"
        Me.LayoutControlItem13.Control = Me.NombreComercialEdit
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 240)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Text = "NombreComercialEdit"
        Me.LayoutControlItem14.Control = Me.MarcaEdit
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 264)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Text = "MarcaEdit"
        Me.LayoutControlItem6.Control = Me.IDSalLookUpEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 288)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "IDSal"
        Me.LayoutControlItem2.Control = Me.ControlSeguimientoEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 312)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "ControlSeguimientoEdit"
        Me.LayoutControlItem16.Control = Me.PresentacionEquivalenteCombo
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 336)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Text = "PresentacionEquivalenteCombo"
        Me.LayoutControlItem15.Control = Me.CantidadEquivalenteEdit
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 360)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Text = "CantidadEquivalenteEdit"
        Me.LayoutControlItem17.Control = Me.PesoNetoEdit
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 384)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Text = "PesoNetoEdit"
        Me.LayoutControlItem18.Control = Me.PesoBrutoEdit
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 408)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Text = "PesoBrutoEdit"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.IDLineaLookUpEdit.Name = "IDLineaLookUpEdit"
        Me.IDFormaLookUpEdit.Name = "IDFormaLookUpEdit"
        Me.IDGramajeLookUpEdit.Name = "IDGramajeLookUpEdit"
        Me.GrupoEdit.Name = "GrupoEdit"
        Me.IDFormaLookUpEdit.Properties.DataSource = Me.FARMFormasFarmaceuticasBindingSource
        Me.IDFormaLookUpEdit.Properties.DisplayMember = "FORMFARM_Descripcion"
        Me.IDFormaLookUpEdit.Properties.ValueMember = "FORMFARM_Codigo"
        Me.IDGramajeLookUpEdit.Properties.DataSource = Me.FARMGramajesBindingSource
        Me.IDGramajeLookUpEdit.Properties.DisplayMember = "GRMJ_Descripcion"
        Me.IDGramajeLookUpEdit.Properties.ValueMember = "GRMJ_Codigo"
        Me.GrupoEdit.Properties.DataSource = Me.FARMGruposBindingSource
        Me.GrupoEdit.Properties.DisplayMember = "GRP_Grupo"
        Me.GrupoEdit.Properties.ValueMember = "GRP_Codigo"
        Me.IDProductoEdit.Name = "IDProductoEdit"
        Me.NombreProductoEdit.Name = "NombreProductoEdit"
        Me.PrecioEdit.Name = "PrecioEdit"
        Me.UnidadSATEdit.Name = "UnidadSATEdit"
        Me.ProductoSATEdit.Name = "ProductoSATEdit"
        Me.IVAEdit.Name = "IVAEdit"
        Me.NombreComercialEdit.Name = "NombreComercialEdit"
        Me.MarcaEdit.Name = "MarcaEdit"
        Me.IDSalLookUpEdit.Name = "IDSalLookUpEdit"
        Me.ControlSeguimientoEdit.Name = "ControlSeguimientoEdit"
        Me.PresentacionEquivalenteCombo.Name = "PresentacionEquivalenteCombo"
        Me.CantidadEquivalenteEdit.Name = "CantidadEquivalenteEdit"
        Me.PesoNetoEdit.Name = "PesoNetoEdit"
        Me.PesoBrutoEdit.Name = "PesoBrutoEdit"
        '
        'ProductEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductEditForm"
        Me.Text = "ProductEditForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


	Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
	Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
	Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
	Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
	Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
	Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
	Friend WithEvents DSFarm As ElraDor.DSFarm
	Friend WithEvents FARMGruposBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMLineasBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMSalesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMFormasFarmaceuticasBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents FARMGramajesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents IDLineaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents IDFormaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents IDGramajeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents GrupoEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents IDProductoEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
	Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
	Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
	Friend WithEvents NombreProductoEdit As DevExpress.XtraEditors.MemoEdit
	Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents PrecioEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents UnidadSATEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents ProductoSATEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents IVAEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents NombreComercialEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents MarcaEdit As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents IDSalLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
	Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colNombreSal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents ControlSeguimientoEdit As DevExpress.XtraEditors.ComboBoxEdit
	Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents PresentacionEquivalenteCombo As DevExpress.XtraEditors.ComboBoxEdit
	Friend WithEvents CantidadEquivalenteEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents PesoNetoEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents PesoBrutoEdit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
