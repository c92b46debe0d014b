Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CatalogForm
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.TituloLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TipoLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BuscarLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDCatalogo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCat = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCat = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProveedor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSQLCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCampo12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPer9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Catalogos1BindingSource
        '
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.SYSAVIA
        '
        'TituloLabel
        '
        Me.TituloLabel.Caption = "TituloLabel"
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
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'TipoLabel
        '
        Me.TipoLabel.Caption = "TipoLabel"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BuscarLabel
        '
        Me.BuscarLabel.Caption = "BuscarLabel"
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
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.TituloLabel, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.TipoLabel, Me.Status, Me.BarButtonItem6, Me.BuscarLabel, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemMemoEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup6})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.TituloLabel, Me.BarButtonItem1, Me.BarButtonItem2})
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
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.TipoLabel, Me.Status, Me.BarButtonItem6, Me.BuscarLabel, Me.BarButtonItem7})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem15})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem16})
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.Catalogos1BindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.LayoutView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.LayoutView1.Name = "LayoutView1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDCatalogo1, Me.colTipo, Me.colNombreCat, Me.colCampo1, Me.colNCampo1, Me.colIDCat, Me.colCampo2, Me.colNCampo2, Me.colNCampo3, Me.colNCampo4, Me.colCampo3, Me.colNombreProveedor, Me.colCampo10, Me.colCampo4, Me.colCampo5, Me.colCampo6, Me.colCampo7, Me.colCampo8, Me.colFecha1, Me.colFecha11, Me.colFecha2, Me.colFecha3, Me.colFecha4, Me.colCampo9, Me.colNCampo10, Me.colNCampo5, Me.colNCampo6, Me.colNCampo7, Me.colNCampo8, Me.colNCampo9, Me.colSQLCode, Me.colCampo11, Me.colCampo12, Me.colCampo13, Me.colCampo14, Me.colCampo15, Me.colCampo16, Me.colCampo17, Me.colCampo18, Me.colCampo19, Me.colCampo20, Me.colNCampo11, Me.colNCampo13, Me.colNCampo12, Me.colPer1, Me.colPer10, Me.colPer11, Me.colPer12, Me.colPer13, Me.colPer2, Me.colPer3, Me.colPer4, Me.colPer5, Me.colPer6, Me.colPer7, Me.colPer8, Me.colPer9})
        Me.GridView1.Name = "GridView1"
        Me.colIDCatalogo1.FieldName = "IDCatalogo1"
        Me.colIDCatalogo1.VisibleIndex = 0
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.VisibleIndex = 1
        Me.colNombreCat.FieldName = "NombreCat"
        Me.colNombreCat.VisibleIndex = 2
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.VisibleIndex = 3
        Me.colNCampo1.FieldName = "NCampo1"
        Me.colNCampo1.VisibleIndex = 4
        Me.colIDCat.FieldName = "IDCat"
        Me.colIDCat.VisibleIndex = 5
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.VisibleIndex = 6
        Me.colNCampo2.FieldName = "NCampo2"
        Me.colNCampo2.VisibleIndex = 7
        Me.colNCampo3.FieldName = "NCampo3"
        Me.colNCampo3.VisibleIndex = 8
        Me.colNCampo4.FieldName = "NCampo4"
        Me.colNCampo4.VisibleIndex = 9
        Me.colCampo3.FieldName = "Campo3"
        Me.colCampo3.VisibleIndex = 10
        Me.colNombreProveedor.FieldName = "NombreProveedor"
        Me.colNombreProveedor.VisibleIndex = 11
        Me.colCampo10.FieldName = "Campo10"
        Me.colCampo10.VisibleIndex = 12
        Me.colCampo4.FieldName = "Campo4"
        Me.colCampo4.VisibleIndex = 13
        Me.colCampo5.FieldName = "Campo5"
        Me.colCampo5.VisibleIndex = 14
        Me.colCampo6.FieldName = "Campo6"
        Me.colCampo6.VisibleIndex = 15
        Me.colCampo7.FieldName = "Campo7"
        Me.colCampo7.VisibleIndex = 16
        Me.colCampo8.FieldName = "Campo8"
        Me.colCampo8.VisibleIndex = 17
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.VisibleIndex = 18
        Me.colFecha11.FieldName = "Fecha11"
        Me.colFecha11.VisibleIndex = 19
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.VisibleIndex = 20
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.VisibleIndex = 21
        Me.colFecha4.FieldName = "Fecha4"
        Me.colFecha4.VisibleIndex = 22
        Me.colCampo9.FieldName = "Campo9"
        Me.colCampo9.VisibleIndex = 23
        Me.colNCampo10.FieldName = "NCampo10"
        Me.colNCampo10.VisibleIndex = 24
        Me.colNCampo5.FieldName = "NCampo5"
        Me.colNCampo5.VisibleIndex = 25
        Me.colNCampo6.FieldName = "NCampo6"
        Me.colNCampo6.VisibleIndex = 26
        Me.colNCampo7.FieldName = "NCampo7"
        Me.colNCampo7.VisibleIndex = 27
        Me.colNCampo8.FieldName = "NCampo8"
        Me.colNCampo8.VisibleIndex = 28
        Me.colNCampo9.FieldName = "NCampo9"
        Me.colNCampo9.VisibleIndex = 29
        Me.colSQLCode.FieldName = "SQLCode"
        Me.colSQLCode.VisibleIndex = 30
        Me.colCampo11.FieldName = "Campo11"
        Me.colCampo11.VisibleIndex = 31
        Me.colCampo12.FieldName = "Campo12"
        Me.colCampo12.VisibleIndex = 32
        Me.colCampo13.FieldName = "Campo13"
        Me.colCampo13.VisibleIndex = 33
        Me.colCampo14.FieldName = "Campo14"
        Me.colCampo14.VisibleIndex = 34
        Me.colCampo15.FieldName = "Campo15"
        Me.colCampo15.VisibleIndex = 35
        Me.colCampo16.FieldName = "Campo16"
        Me.colCampo16.VisibleIndex = 36
        Me.colCampo17.FieldName = "Campo17"
        Me.colCampo17.VisibleIndex = 37
        Me.colCampo18.FieldName = "Campo18"
        Me.colCampo18.VisibleIndex = 38
        Me.colCampo19.FieldName = "Campo19"
        Me.colCampo19.VisibleIndex = 39
        Me.colCampo20.FieldName = "Campo20"
        Me.colCampo20.VisibleIndex = 40
        Me.colNCampo11.FieldName = "NCampo11"
        Me.colNCampo11.VisibleIndex = 41
        Me.colNCampo13.FieldName = "NCampo13"
        Me.colNCampo13.VisibleIndex = 42
        Me.colNCampo12.FieldName = "NCampo12"
        Me.colNCampo12.VisibleIndex = 43
        Me.colPer1.FieldName = "Per1"
        Me.colPer1.VisibleIndex = 44
        Me.colPer10.FieldName = "Per10"
        Me.colPer10.VisibleIndex = 45
        Me.colPer11.FieldName = "Per11"
        Me.colPer11.VisibleIndex = 46
        Me.colPer12.FieldName = "Per12"
        Me.colPer12.VisibleIndex = 47
        Me.colPer13.FieldName = "Per13"
        Me.colPer13.VisibleIndex = 48
        Me.colPer2.FieldName = "Per2"
        Me.colPer2.VisibleIndex = 49
        Me.colPer3.FieldName = "Per3"
        Me.colPer3.VisibleIndex = 50
        Me.colPer4.FieldName = "Per4"
        Me.colPer4.VisibleIndex = 51
        Me.colPer5.FieldName = "Per5"
        Me.colPer5.VisibleIndex = 52
        Me.colPer6.FieldName = "Per6"
        Me.colPer6.VisibleIndex = 53
        Me.colPer7.FieldName = "Per7"
        Me.colPer7.VisibleIndex = 54
        Me.colPer8.FieldName = "Per8"
        Me.colPer8.VisibleIndex = 55
        Me.colPer9.FieldName = "Per9"
        Me.colPer9.VisibleIndex = 56
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.PanelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.ButtonEdit1)
        Me.PanelControl1.Controls.Add(Me.RadioGroup1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'CatalogForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CatalogForm"
        Me.Text = "CatalogForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TituloLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TipoLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BuscarLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents LayoutViewCard1 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDCatalogo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCat As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCat As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProveedor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSQLCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCampo12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPer9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
