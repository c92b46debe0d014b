Namespace Singletons
Partial Class AdministrationForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.Dataset11 = New ElraDor.SYSAVIA_Administracion()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemColorEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemColorEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.StatusA = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarEditItem12 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem13 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositorySeleccionado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.SelectAllBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem14 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemColorEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.RepositoryItemSpinEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemColorPickEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemColorPickEdit()
        Me.RepositoryItemColorEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PropertyGridControl1 = New DevExpress.XtraVerticalGrid.PropertyGridControl()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.RecargarDataBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEditItem1, Me.BarButtonItem1, Me.BarSubItem1, Me.BarEditItem2, Me.BarSubItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarEditItem3, Me.BarButtonItem6, Me.BarSubItem4, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarEditItem4, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarSubItem7, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarStaticItem1, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem22, Me.BarButtonItem26, Me.BarButtonItem28, Me.BarButtonItem27, Me.BarButtonItem2, Me.StatusA, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarEditItem12, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarStaticItem2, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarEditItem13, Me.SelectAllBtn, Me.BarEditItem14, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem60, Me.RecargarDataBtn, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem63, Me.BarButtonItem64, Me.BarButtonItem65, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem68, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem33, Me.BarSubItem3, Me.BarSubItem5})
        Me.RibbonControl1.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage5)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage7)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage8)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup9)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup11)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup12)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup13)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup18)
        Me.RibbonPage7.Groups.Add(Me.RibbonPageGroup17)
        Me.RibbonPage7.Groups.Add(Me.RibbonPageGroup20)
        Me.RibbonPage7.Groups.Add(Me.RibbonPageGroup21)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup22)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup23)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup24)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPage5.Text = "RibbonPage5"
        Me.RibbonPage7.Text = "RibbonPage7"
        Me.RibbonPage8.Text = "RibbonPage8"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarEditItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarEditItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarEditItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarEditItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarEditItem12)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem38)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarEditItem13)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.SelectAllBtn)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarEditItem14)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem47)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem48)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem49)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem50)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem51)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem52)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem53)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem54)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem55)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem56)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem57)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem58)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem59)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.RecargarDataBtn)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem61)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem62)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem63)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem64)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem65)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem66)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem67)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem68)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem69)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem70)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItem71)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItem72)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarSubItem3)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarSubItem5)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        Me.RibbonPageGroup18.Text = "RibbonPageGroup18"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        Me.RibbonPageGroup20.Text = "RibbonPageGroup20"
        Me.RibbonPageGroup21.Text = "RibbonPageGroup21"
        Me.RibbonPageGroup22.Text = "RibbonPageGroup22"
        Me.RibbonPageGroup23.Text = "RibbonPageGroup23"
        Me.RibbonPageGroup24.Text = "RibbonPageGroup24"
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemTextEdit1
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemTextEdit1
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemTextEdit1
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarSubItem4.Caption = "BarSubItem4"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarEditItem4.Caption = "BarEditItem4"
        Me.BarEditItem4.Edit = Me.RepositoryItemTextEdit1
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarSubItem7.Caption = "BarSubItem7"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.StatusA.Caption = "StatusA"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        Me.BarEditItem12.Caption = "BarEditItem12"
        Me.BarEditItem12.Edit = Me.RepositoryItemTextEdit7
        Me.BarButtonItem34.Caption = "BarButtonItem34"
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarButtonItem38.Caption = "BarButtonItem38"
        Me.BarButtonItem39.Caption = "BarButtonItem39"
        Me.BarEditItem13.Caption = "BarEditItem13"
        Me.BarEditItem13.Edit = Me.RepositoryItemComboBox3
        Me.SelectAllBtn.Caption = "SelectAllBtn"
        Me.BarEditItem14.Caption = "BarEditItem14"
        Me.BarEditItem14.Edit = Me.RepositoryItemTextEdit8
        Me.BarButtonItem40.Caption = "BarButtonItem40"
        Me.BarButtonItem41.Caption = "BarButtonItem41"
        Me.BarButtonItem42.Caption = "BarButtonItem42"
        Me.BarButtonItem43.Caption = "BarButtonItem43"
        Me.BarButtonItem44.Caption = "BarButtonItem44"
        Me.BarButtonItem45.Caption = "BarButtonItem45"
        Me.BarButtonItem46.Caption = "BarButtonItem46"
        Me.BarButtonItem47.Caption = "BarButtonItem47"
        Me.BarButtonItem48.Caption = "BarButtonItem48"
        Me.BarButtonItem49.Caption = "BarButtonItem49"
        Me.BarButtonItem50.Caption = "BarButtonItem50"
        Me.BarButtonItem51.Caption = "BarButtonItem51"
        Me.BarButtonItem52.Caption = "BarButtonItem52"
        Me.BarButtonItem53.Caption = "BarButtonItem53"
        Me.BarButtonItem54.Caption = "BarButtonItem54"
        Me.BarButtonItem55.Caption = "BarButtonItem55"
        Me.BarButtonItem56.Caption = "BarButtonItem56"
        Me.BarButtonItem57.Caption = "BarButtonItem57"
        Me.BarButtonItem58.Caption = "BarButtonItem58"
        Me.BarButtonItem59.Caption = "BarButtonItem59"
        Me.BarButtonItem60.Caption = "BarButtonItem60"
        Me.RecargarDataBtn.Caption = "RecargarDataBtn"
        Me.BarButtonItem61.Caption = "BarButtonItem61"
        Me.BarButtonItem62.Caption = "BarButtonItem62"
        Me.BarButtonItem63.Caption = "BarButtonItem63"
        Me.BarButtonItem64.Caption = "BarButtonItem64"
        Me.BarButtonItem65.Caption = "BarButtonItem65"
        Me.BarButtonItem66.Caption = "BarButtonItem66"
        Me.BarButtonItem67.Caption = "BarButtonItem67"
        Me.BarButtonItem68.Caption = "BarButtonItem68"
        Me.BarButtonItem69.Caption = "BarButtonItem69"
        Me.BarButtonItem70.Caption = "BarButtonItem70"
        Me.BarButtonItem71.Caption = "BarButtonItem71"
        Me.BarButtonItem72.Caption = "BarButtonItem72"
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        Me.BarSubItem3.Caption = "BarSubItem3"
        Me.BarSubItem5.Caption = "BarSubItem5"
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.StatusA)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.DockManager1.Form = Me
        '
        'GridControl1
        '
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit3)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemColorEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemSpinEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemMemoEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemColorEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemCheckEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit4)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit5)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit6)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit7)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox3)
        Me.GridControl1.RepositoryItems.Add(Me.RepositorySeleccionado)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemTextEdit8)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemColorEdit3)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemSpinEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemFontEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemColorPickEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemColorEdit4)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemRichTextEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemButtonEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemMemoExEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemPictureEdit1)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        '
        'AdministrationForm2
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "AdministrationForm2"
        Me.Text = "AdministrationForm2"
    End Sub
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Dataset11 As ElraDor.SYSAVIA_Administracion
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Public WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemColorEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemColorEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents StatusA As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem12 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem13 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositorySeleccionado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents SelectAllBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem14 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemColorEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents RepositoryItemSpinEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemColorPickEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemColorPickEdit
    Friend WithEvents RepositoryItemColorEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PropertyGridControl1 As DevExpress.XtraVerticalGrid.PropertyGridControl
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RecargarDataBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem62 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem63 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem64 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents BarButtonItem65 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem66 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem67 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents BarButtonItem68 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem69 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem70 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup23 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem71 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem72 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents RibbonPageGroup24 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class
End Namespace
