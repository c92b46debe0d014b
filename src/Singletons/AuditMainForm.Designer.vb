Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditMainForm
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.EjercicioEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.UniversoCatRibbon = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Auditoria_DS = New ElraDor.Auditoria_DS()
        Me.UniversoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colRubro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadistica = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AUDITORIAProyectosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.colIDAuditoriaProyecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinalizacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.MuestraCatRibbon = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ResumenProyectoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colNivel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEjer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorRevisar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRevisado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlcance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlcanzado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DetalleCuentaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colFechaRevisado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRevisadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSupervisadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPolNum = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubcuenta1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDebe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHaber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBeneficiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colFechaCobrado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFirmado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAutorizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutorizadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.DetalleComprobantesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DesdeEditCFDI = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.HastaEditCFDI = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.CFDICat = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.CFDIPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridView5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDDocDetalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaComprobante = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalComprobante = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEntregadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArchivoDigital = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoComprobante = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalRetencionISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalRetencionIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClassIETU = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOriginal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colXML = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPDF = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValidado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteExentoIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCeroIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDeduccionFinal1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDeduccionFinal2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDeduccionAntesImp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDeduccionAntesImp2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalAntesRetenciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUUID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMovimientoPoliza = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDCheque1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaPoliza = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroCheque1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancaria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCobrado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAutorizado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFirmado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.IDAuditoriaUUID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.EjercicioEdit, Me.BarButtonItem2, Me.Status, Me.BarButtonItem3, Me.BarStaticItem1, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.DesdeEditCFDI, Me.BarButtonItem1, Me.HastaEditCFDI, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem7, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.CFDIPage)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup6)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup7)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup8)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup9)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup10)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup11)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup12)
        Me.CFDIPage.Groups.Add(Me.RibbonPageGroup13)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.CFDIPage.Text = "CFDIPage"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.EjercicioEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.DesdeEditCFDI)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.HastaEditCFDI)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        Me.EjercicioEdit.Caption = "EjercicioEdit"
        Me.EjercicioEdit.Edit = Me.RepositoryItemDateEdit1
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.DesdeEditCFDI.Caption = "DesdeEditCFDI"
        Me.DesdeEditCFDI.Edit = Me.RepositoryItemDateEdit2
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.HastaEditCFDI.Caption = "HastaEditCFDI"
        Me.HastaEditCFDI.Edit = Me.RepositoryItemDateEdit3
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.UniversoBindingSource.DataMember = "Universo"
        Me.UniversoBindingSource.DataSource = Me.Auditoria_DS
        Me.AUDITORIAProyectosBindingSource.DataMember = "AUDITORIA_Proyectos"
        Me.AUDITORIAProyectosBindingSource.DataSource = Me.Auditoria_DS
        Me.ResumenProyectoBindingSource.DataMember = "ResumenProyecto"
        Me.ResumenProyectoBindingSource.DataSource = Me.Auditoria_DS
        Me.DetalleCuentaBindingSource.DataMember = "DetalleCuenta"
        Me.DetalleCuentaBindingSource.DataSource = Me.Auditoria_DS
        Me.DetalleComprobantesBindingSource.DataMember = "DetalleComprobantes"
        Me.DetalleComprobantesBindingSource.DataSource = Me.Auditoria_DS
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.UniversoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.AUDITORIAProyectosBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ResumenProyectoBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.DetalleCuentaBindingSource
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.Add(Me.GridView4)
        Me.GridView4.GridControl = Me.GridControl4
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.DetalleComprobantesBindingSource
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.ViewCollection.Add(Me.GridView5)
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridControl5.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        Me.GridControl5.RepositoryItems.Add(Me.RepositoryItemDateEdit3)
        Me.GridControl5.RepositoryItems.Add(Me.RepositoryItemCheckEdit1)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRubro, Me.colEstadistica})
        Me.colRubro.FieldName = "Rubro"
        Me.colRubro.Visible = True
        Me.colEstadistica.FieldName = "Estadistica"
        Me.colEstadistica.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAuditoriaProyecto, Me.colNombre, Me.colFechaInicio, Me.colFechaFinalizacion})
        Me.colIDAuditoriaProyecto.FieldName = "IDAuditoriaProyecto"
        Me.colIDAuditoriaProyecto.Visible = True
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Visible = True
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Visible = True
        Me.colFechaFinalizacion.FieldName = "FechaFinalizacion"
        Me.colFechaFinalizacion.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNivel, Me.colSubcuenta, Me.colEjer, Me.colNombreCuenta, Me.colSaldo, Me.colPorRevisar, Me.colRevisado, Me.colAlcance, Me.colAlcanzado, Me.GridColumn1})
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.Visible = True
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.Visible = True
        Me.colEjer.FieldName = "Ejer"
        Me.colEjer.Visible = True
        Me.colNombreCuenta.FieldName = "NombreCuenta"
        Me.colNombreCuenta.Visible = True
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.Visible = True
        Me.colPorRevisar.FieldName = "PorRevisar"
        Me.colPorRevisar.Visible = True
        Me.colRevisado.FieldName = "Revisado"
        Me.colRevisado.Visible = True
        Me.colAlcance.FieldName = "Alcance"
        Me.colAlcance.Visible = True
        Me.colAlcanzado.FieldName = "Alcanzado"
        Me.colAlcanzado.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFechaRevisado, Me.colRevisadoPor, Me.colSupervisadoPor, Me.colIDDiario, Me.colIDCheque, Me.colPolNum, Me.colNombreMovimiento, Me.colSubcuenta1, Me.colDebe, Me.colHaber, Me.colConceptoAdic, Me.colConcepto, Me.colEstado, Me.colBeneficiario, Me.colImporte, Me.colNumeroCheque, Me.colCuentaBancaria, Me.colFechaCobrado, Me.colFechaFirmado, Me.colFechaAutorizado, Me.colCreatedBy, Me.colCreatedTime, Me.colAutorizadoPor, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3})
        Me.colFechaRevisado.FieldName = "FechaRevisado"
        Me.colFechaRevisado.Visible = True
        Me.colRevisadoPor.FieldName = "RevisadoPor"
        Me.colRevisadoPor.Visible = True
        Me.colSupervisadoPor.FieldName = "SupervisadoPor"
        Me.colSupervisadoPor.Visible = True
        Me.colIDDiario.FieldName = "IDDiario"
        Me.colIDDiario.Visible = True
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.Visible = True
        Me.colPolNum.FieldName = "PolNum"
        Me.colPolNum.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colSubcuenta1.FieldName = "Subcuenta"
        Me.colSubcuenta1.Visible = True
        Me.colDebe.FieldName = "Debe"
        Me.colDebe.Visible = True
        Me.colHaber.FieldName = "Haber"
        Me.colHaber.Visible = True
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colBeneficiario.FieldName = "Beneficiario"
        Me.colBeneficiario.Visible = True
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Visible = True
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.Visible = True
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.Visible = True
        Me.colFechaCobrado.FieldName = "FechaCobrado"
        Me.colFechaCobrado.Visible = True
        Me.colFechaFirmado.FieldName = "FechaFirmado"
        Me.colFechaFirmado.Visible = True
        Me.colFechaAutorizado.FieldName = "FechaAutorizado"
        Me.colFechaAutorizado.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colAutorizadoPor.FieldName = "AutorizadoPor"
        Me.colAutorizadoPor.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocDetalle, Me.colFactura, Me.colFechaComprobante, Me.colSubTotal, Me.colDescuento1, Me.colDescuento2, Me.colDescuento3, Me.colTotalComprobante, Me.colIVA, Me.colTasaIVA, Me.colTotalFactura, Me.colEntregadoPor, Me.colArchivoDigital, Me.colRetencionIVA, Me.colRetencionISR, Me.colImpuesto1, Me.colImpuesto2, Me.colTipoCambio, Me.colMoneda, Me.colTipoComprobante, Me.colTotalIVA, Me.colTotalRetencionISR, Me.colTotalRetencionIVA, Me.colClassIETU, Me.colOriginal, Me.colXML, Me.colPDF, Me.colValidado, Me.colImporteExentoIVA, Me.colImporteCeroIVA, Me.colDeduccionFinal1, Me.colDeduccionFinal2, Me.colDeduccionAntesImp1, Me.colDeduccionAntesImp2, Me.colImpuesto3, Me.colImpuesto4, Me.colTotalAntesRetenciones, Me.colTasaIEPS, Me.colIEPS, Me.colUUID, Me.colIDCliente, Me.colNombreCliente, Me.colRFC, Me.colTipoMovimiento, Me.colMovimientoPoliza, Me.colIDCheque1, Me.colFechaPoliza, Me.colNumeroCheque1, Me.colCuentaBancaria1, Me.colImporteCheque, Me.colIDDocumento, Me.colFechaDocumento, Me.colFechaCobrado1, Me.colFechaAutorizado1, Me.colFechaFirmado1, Me.BandedGridColumn5, Me.BandedGridColumn4, Me.IDAuditoriaUUID})
        Me.colIDDocDetalle.FieldName = "IDDocDetalle"
        Me.colIDDocDetalle.Visible = True
        Me.colFactura.FieldName = "Factura"
        Me.colFactura.Visible = True
        Me.colFechaComprobante.FieldName = "FechaComprobante"
        Me.colFechaComprobante.Visible = True
        Me.colSubTotal.FieldName = "SubTotal"
        Me.colSubTotal.Visible = True
        Me.colDescuento1.FieldName = "Descuento1"
        Me.colDescuento1.Visible = True
        Me.colDescuento2.FieldName = "Descuento2"
        Me.colDescuento2.Visible = True
        Me.colDescuento3.FieldName = "Descuento3"
        Me.colDescuento3.Visible = True
        Me.colTotalComprobante.FieldName = "TotalComprobante"
        Me.colTotalComprobante.Visible = True
        Me.colIVA.FieldName = "IVA"
        Me.colIVA.Visible = True
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.Visible = True
        Me.colTotalFactura.FieldName = "TotalFactura"
        Me.colTotalFactura.Visible = True
        Me.colEntregadoPor.FieldName = "EntregadoPor"
        Me.colEntregadoPor.Visible = True
        Me.colArchivoDigital.FieldName = "ArchivoDigital"
        Me.colArchivoDigital.Visible = True
        Me.colRetencionIVA.FieldName = "RetencionIVA"
        Me.colRetencionIVA.Visible = True
        Me.colRetencionISR.FieldName = "RetencionISR"
        Me.colRetencionISR.Visible = True
        Me.colImpuesto1.FieldName = "Impuesto1"
        Me.colImpuesto1.Visible = True
        Me.colImpuesto2.FieldName = "Impuesto2"
        Me.colImpuesto2.Visible = True
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.colTipoComprobante.FieldName = "TipoComprobante"
        Me.colTipoComprobante.Visible = True
        Me.colTotalIVA.FieldName = "TotalIVA"
        Me.colTotalIVA.Visible = True
        Me.colTotalRetencionISR.FieldName = "TotalRetencionISR"
        Me.colTotalRetencionISR.Visible = True
        Me.colTotalRetencionIVA.FieldName = "TotalRetencionIVA"
        Me.colTotalRetencionIVA.Visible = True
        Me.colClassIETU.FieldName = "ClassIETU"
        Me.colClassIETU.Visible = True
        Me.colOriginal.FieldName = "Original"
        Me.colOriginal.Visible = True
        Me.colXML.FieldName = "XML"
        Me.colXML.Visible = True
        Me.colPDF.FieldName = "PDF"
        Me.colPDF.Visible = True
        Me.colValidado.FieldName = "Validado"
        Me.colValidado.Visible = True
        Me.colImporteExentoIVA.FieldName = "ImporteExentoIVA"
        Me.colImporteExentoIVA.Visible = True
        Me.colImporteCeroIVA.FieldName = "ImporteCeroIVA"
        Me.colImporteCeroIVA.Visible = True
        Me.colDeduccionFinal1.FieldName = "DeduccionFinal1"
        Me.colDeduccionFinal1.Visible = True
        Me.colDeduccionFinal2.FieldName = "DeduccionFinal2"
        Me.colDeduccionFinal2.Visible = True
        Me.colDeduccionAntesImp1.FieldName = "DeduccionAntesImp1"
        Me.colDeduccionAntesImp1.Visible = True
        Me.colDeduccionAntesImp2.FieldName = "DeduccionAntesImp2"
        Me.colDeduccionAntesImp2.Visible = True
        Me.colImpuesto3.FieldName = "Impuesto3"
        Me.colImpuesto3.Visible = True
        Me.colImpuesto4.FieldName = "Impuesto4"
        Me.colImpuesto4.Visible = True
        Me.colTotalAntesRetenciones.FieldName = "TotalAntesRetenciones"
        Me.colTotalAntesRetenciones.Visible = True
        Me.colTasaIEPS.FieldName = "TasaIEPS"
        Me.colTasaIEPS.Visible = True
        Me.colIEPS.FieldName = "IEPS"
        Me.colIEPS.Visible = True
        Me.colUUID.FieldName = "UUID"
        Me.colUUID.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colMovimientoPoliza.FieldName = "MovimientoPoliza"
        Me.colMovimientoPoliza.Visible = True
        Me.colIDCheque1.FieldName = "IDCheque"
        Me.colIDCheque1.Visible = True
        Me.colFechaPoliza.FieldName = "FechaPoliza"
        Me.colFechaPoliza.Visible = True
        Me.colNumeroCheque1.FieldName = "NumeroCheque"
        Me.colNumeroCheque1.Visible = True
        Me.colCuentaBancaria1.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria1.Visible = True
        Me.colImporteCheque.FieldName = "ImporteCheque"
        Me.colImporteCheque.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colFechaDocumento.FieldName = "FechaDocumento"
        Me.colFechaDocumento.Visible = True
        Me.colFechaCobrado1.FieldName = "FechaCobrado"
        Me.colFechaCobrado1.Visible = True
        Me.colFechaAutorizado1.FieldName = "FechaAutorizado"
        Me.colFechaAutorizado1.Visible = True
        Me.colFechaFirmado1.FieldName = "FechaFirmado"
        Me.colFechaFirmado1.Visible = True
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.IDAuditoriaUUID.Caption = "IDAuditoriaUUID"
        Me.IDAuditoriaUUID.Visible = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Height = 200
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XtraTabControl2.Height = 200
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.XtraTabPage5.Text = "XtraTabPage5"
        Me.XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage6.Text = "XtraTabPage6"
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage3.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage3.Controls.Add(Me.XtraTabControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl4)
        Me.XtraTabControl2.TabPages.Add(Me.XtraTabPage4)
        Me.XtraTabControl2.TabPages.Add(Me.XtraTabPage5)
        Me.XtraTabPage5.Controls.Add(Me.XtraTabControl3)
        Me.XtraTabControl3.TabPages.Add(Me.XtraTabPage6)
        Me.XtraTabPage6.Controls.Add(Me.GridControl5)
        '
        'AuditMainForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AuditMainForm"
        Me.Text = "AuditMainForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents EjercicioEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UniversoCatRibbon As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Auditoria_DS As ElraDor.Auditoria_DS
    Friend WithEvents UniversoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colRubro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadistica As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AUDITORIAProyectosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colIDAuditoriaProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFinalizacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents MuestraCatRibbon As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResumenProyectoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colNivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEjer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorRevisar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRevisado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlcance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlcanzado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetalleCuentaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colFechaRevisado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRevisadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSupervisadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubcuenta1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDebe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHaber As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colFechaCobrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DetalleComprobantesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesdeEditCFDI As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HastaEditCFDI As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CFDICat As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents CFDIPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDDocDetalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaComprobante As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalComprobante As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEntregadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArchivoDigital As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRetencionIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRetencionISR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoComprobante As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalRetencionISR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalRetencionIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClassIETU As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOriginal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colXML As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPDF As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValidado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteExentoIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCeroIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDeduccionFinal1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDeduccionFinal2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDeduccionAntesImp1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDeduccionAntesImp2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalAntesRetenciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUUID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMovimientoPoliza As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDCheque1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaPoliza As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCobrado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAutorizado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirmado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents IDAuditoriaUUID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
