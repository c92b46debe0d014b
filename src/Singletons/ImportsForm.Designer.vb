Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ImportacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSImportaciones = New ElraDor.DSImportaciones()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.XtraFolderBrowserDialog1 = New DevExpress.XtraEditors.XtraFolderBrowserDialog()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colResultado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaResultado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.Status, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarStaticItem3})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem3)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.DockManager1.Form = Me
        '
        'GridControl1
        '
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colValor1, Me.colValor2, Me.colValor3, Me.colValor4, Me.colValor5, Me.colValor6, Me.colValor7, Me.colValor8, Me.colValor9, Me.colValor10, Me.colValor11, Me.colValor12, Me.colValor13, Me.colValor14, Me.colValor15, Me.colValor16, Me.colValor17, Me.colValor18, Me.colValor19, Me.colValor20, Me.colValor21, Me.colValor22, Me.colValor23, Me.colValor24, Me.colValor25, Me.colValor26, Me.colValor27, Me.colValor28, Me.colValor29, Me.colValor30, Me.colNValor20, Me.colNValor19, Me.colNValor18, Me.colNValor17, Me.colNValor16, Me.colNValor15, Me.colNValor14, Me.colNValor13, Me.colNValor12, Me.colNValor11, Me.colNValor10, Me.colNValor9, Me.colNValor8, Me.colNValor7, Me.colNValor6, Me.colNValor5, Me.colNValor4, Me.colNValor3, Me.colNValor2, Me.colNValor1, Me.colFecha20, Me.colFecha19, Me.colFecha18, Me.colFecha17, Me.colFecha16, Me.colFecha15, Me.colFecha14, Me.colFecha13, Me.colFecha12, Me.colFecha11, Me.colFecha10, Me.colFecha9, Me.colFecha8, Me.colFecha7, Me.colFecha6, Me.colFecha5, Me.colFecha4, Me.colFecha3, Me.colFecha2, Me.colFecha1, Me.colBValor20, Me.colBValor19, Me.colBValor18, Me.colBValor17, Me.colBValor16, Me.colBValor15, Me.colBValor14, Me.colBValor13, Me.colBValor12, Me.colBValor11, Me.colBValor10, Me.colBValor9, Me.colBValor8, Me.colBValor7, Me.colBValor6, Me.colBValor5, Me.colBValor4, Me.colBValor3, Me.colBValor2, Me.colBValor1, Me.colID, Me.colResultado, Me.colFechaResultado})
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Visible = True
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Visible = True
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.Visible = True
        Me.colValor4.FieldName = "Valor4"
        Me.colValor4.Visible = True
        Me.colValor5.FieldName = "Valor5"
        Me.colValor5.Visible = True
        Me.colValor6.FieldName = "Valor6"
        Me.colValor6.Visible = True
        Me.colValor7.FieldName = "Valor7"
        Me.colValor7.Visible = True
        Me.colValor8.FieldName = "Valor8"
        Me.colValor8.Visible = True
        Me.colValor9.FieldName = "Valor9"
        Me.colValor9.Visible = True
        Me.colValor10.FieldName = "Valor10"
        Me.colValor10.Visible = True
        Me.colValor11.FieldName = "Valor11"
        Me.colValor11.Visible = True
        Me.colValor12.FieldName = "Valor12"
        Me.colValor12.Visible = True
        Me.colValor13.FieldName = "Valor13"
        Me.colValor13.Visible = True
        Me.colValor14.FieldName = "Valor14"
        Me.colValor14.Visible = True
        Me.colValor15.FieldName = "Valor15"
        Me.colValor15.Visible = True
        Me.colValor16.FieldName = "Valor16"
        Me.colValor16.Visible = True
        Me.colValor17.FieldName = "Valor17"
        Me.colValor17.Visible = True
        Me.colValor18.FieldName = "Valor18"
        Me.colValor18.Visible = True
        Me.colValor19.FieldName = "Valor19"
        Me.colValor19.Visible = True
        Me.colValor20.FieldName = "Valor20"
        Me.colValor20.Visible = True
        Me.colValor21.FieldName = "Valor21"
        Me.colValor21.Visible = True
        Me.colValor22.FieldName = "Valor22"
        Me.colValor22.Visible = True
        Me.colValor23.FieldName = "Valor23"
        Me.colValor23.Visible = True
        Me.colValor24.FieldName = "Valor24"
        Me.colValor24.Visible = True
        Me.colValor25.FieldName = "Valor25"
        Me.colValor25.Visible = True
        Me.colValor26.FieldName = "Valor26"
        Me.colValor26.Visible = True
        Me.colValor27.FieldName = "Valor27"
        Me.colValor27.Visible = True
        Me.colValor28.FieldName = "Valor28"
        Me.colValor28.Visible = True
        Me.colValor29.FieldName = "Valor29"
        Me.colValor29.Visible = True
        Me.colValor30.FieldName = "Valor30"
        Me.colValor30.Visible = True
        Me.colNValor20.FieldName = "NValor20"
        Me.colNValor20.Visible = True
        Me.colNValor19.FieldName = "NValor19"
        Me.colNValor19.Visible = True
        Me.colNValor18.FieldName = "NValor18"
        Me.colNValor18.Visible = True
        Me.colNValor17.FieldName = "NValor17"
        Me.colNValor17.Visible = True
        Me.colNValor16.FieldName = "NValor16"
        Me.colNValor16.Visible = True
        Me.colNValor15.FieldName = "NValor15"
        Me.colNValor15.Visible = True
        Me.colNValor14.FieldName = "NValor14"
        Me.colNValor14.Visible = True
        Me.colNValor13.FieldName = "NValor13"
        Me.colNValor13.Visible = True
        Me.colNValor12.FieldName = "NValor12"
        Me.colNValor12.Visible = True
        Me.colNValor11.FieldName = "NValor11"
        Me.colNValor11.Visible = True
        Me.colNValor10.FieldName = "NValor10"
        Me.colNValor10.Visible = True
        Me.colNValor9.FieldName = "NValor9"
        Me.colNValor9.Visible = True
        Me.colNValor8.FieldName = "NValor8"
        Me.colNValor8.Visible = True
        Me.colNValor7.FieldName = "NValor7"
        Me.colNValor7.Visible = True
        Me.colNValor6.FieldName = "NValor6"
        Me.colNValor6.Visible = True
        Me.colNValor5.FieldName = "NValor5"
        Me.colNValor5.Visible = True
        Me.colNValor4.FieldName = "NValor4"
        Me.colNValor4.Visible = True
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.Visible = True
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colFecha20.FieldName = "Fecha20"
        Me.colFecha20.Visible = True
        Me.colFecha19.FieldName = "Fecha19"
        Me.colFecha19.Visible = True
        Me.colFecha18.FieldName = "Fecha18"
        Me.colFecha18.Visible = True
        Me.colFecha17.FieldName = "Fecha17"
        Me.colFecha17.Visible = True
        Me.colFecha16.FieldName = "Fecha16"
        Me.colFecha16.Visible = True
        Me.colFecha15.FieldName = "Fecha15"
        Me.colFecha15.Visible = True
        Me.colFecha14.FieldName = "Fecha14"
        Me.colFecha14.Visible = True
        Me.colFecha13.FieldName = "Fecha13"
        Me.colFecha13.Visible = True
        Me.colFecha12.FieldName = "Fecha12"
        Me.colFecha12.Visible = True
        Me.colFecha11.FieldName = "Fecha11"
        Me.colFecha11.Visible = True
        Me.colFecha10.FieldName = "Fecha10"
        Me.colFecha10.Visible = True
        Me.colFecha9.FieldName = "Fecha9"
        Me.colFecha9.Visible = True
        Me.colFecha8.FieldName = "Fecha8"
        Me.colFecha8.Visible = True
        Me.colFecha7.FieldName = "Fecha7"
        Me.colFecha7.Visible = True
        Me.colFecha6.FieldName = "Fecha6"
        Me.colFecha6.Visible = True
        Me.colFecha5.FieldName = "Fecha5"
        Me.colFecha5.Visible = True
        Me.colFecha4.FieldName = "Fecha4"
        Me.colFecha4.Visible = True
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.Visible = True
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.Visible = True
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.Visible = True
        Me.colBValor20.FieldName = "BValor20"
        Me.colBValor20.Visible = True
        Me.colBValor19.FieldName = "BValor19"
        Me.colBValor19.Visible = True
        Me.colBValor18.FieldName = "BValor18"
        Me.colBValor18.Visible = True
        Me.colBValor17.FieldName = "BValor17"
        Me.colBValor17.Visible = True
        Me.colBValor16.FieldName = "BValor16"
        Me.colBValor16.Visible = True
        Me.colBValor15.FieldName = "BValor15"
        Me.colBValor15.Visible = True
        Me.colBValor14.FieldName = "BValor14"
        Me.colBValor14.Visible = True
        Me.colBValor13.FieldName = "BValor13"
        Me.colBValor13.Visible = True
        Me.colBValor12.FieldName = "BValor12"
        Me.colBValor12.Visible = True
        Me.colBValor11.FieldName = "BValor11"
        Me.colBValor11.Visible = True
        Me.colBValor10.FieldName = "BValor10"
        Me.colBValor10.Visible = True
        Me.colBValor9.FieldName = "BValor9"
        Me.colBValor9.Visible = True
        Me.colBValor8.FieldName = "BValor8"
        Me.colBValor8.Visible = True
        Me.colBValor7.FieldName = "BValor7"
        Me.colBValor7.Visible = True
        Me.colBValor6.FieldName = "BValor6"
        Me.colBValor6.Visible = True
        Me.colBValor5.FieldName = "BValor5"
        Me.colBValor5.Visible = True
        Me.colBValor4.FieldName = "BValor4"
        Me.colBValor4.Visible = True
        Me.colBValor3.FieldName = "BValor3"
        Me.colBValor3.Visible = True
        Me.colBValor2.FieldName = "BValor2"
        Me.colBValor2.Visible = True
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.Visible = True
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colResultado.FieldName = "Resultado"
        Me.colResultado.Visible = True
        Me.colFechaResultado.FieldName = "FechaResultado"
        Me.colFechaResultado.Visible = True
        Me.LayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.LayoutControlItem1)
        Me.LayoutControlItem1.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 300
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.LayoutControl1)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        '
        'ImportsForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ImportacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSImportaciones As ElraDor.DSImportaciones
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents XtraFolderBrowserDialog1 As DevExpress.XtraEditors.XtraFolderBrowserDialog
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colResultado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaResultado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
End Class
End Namespace
