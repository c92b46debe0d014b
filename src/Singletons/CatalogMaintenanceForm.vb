Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class CatalogMaintenanceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms

    ''' <summary>
    ''' Each WithEvents field lets Handles clauses attach to its events. Assigning a new instance to
    ''' the field detaches those handlers from the old object and attaches them to the new one.
    ''' Renaming a field breaks every Handles clause that uses its name.
    ''' </summary>
    Friend WithEvents _gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _mainLayoutGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _numSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents _tipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents _almacenLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents _itemForIdCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _layoutGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _itemForIdDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _gridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _colIdCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _statusA As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' DoWork of this BackgroundWorker runs on a thread-pool thread, so it must not touch any
    ''' control or BindingSource on this form. ProgressChanged and RunWorkerCompleted are raised on
    ''' the thread that called RunWorkerAsync when that thread has a synchronization context, which
    ''' is the UI thread when started from a form event. Calling RunWorkerAsync while IsBusy is True
    ''' throws InvalidOperationException. An exception thrown in DoWork does not reach the caller;
    ''' it arrives in RunWorkerCompleted as e.Error, and reading e.Result in that case rethrows it.
    ''' </summary>
    Friend WithEvents _cargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents _itemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _layoutGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _itemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _layoutGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _barButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _repositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents _idClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents _clientesBindingSource As BindingSource
    Friend WithEvents _repositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents _repositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents _repositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _idObraSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _idCatalogo1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _itemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFechaVencimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForNombreCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForIdObra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForIdCatalogo1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForIdCatalogo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _sysaVia As MbDataSet
    Friend WithEvents _repositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents _barSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents _barButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _repositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents _ribbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents _ribbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents _ribbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _applicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents _barButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _importeLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents _ivaLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents _ribbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _descuentoLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents _totalLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents _subTotalLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents _infoLbl As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' This worker is independent of _cargaAsync and has its own IsBusy flag, so both can run at
    ''' once and either may complete first. Code that needs results from both cannot rely on the
    ''' order of their RunWorkerCompleted events.
    ''' </summary>
    Friend WithEvents _cargaAsync2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _repositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents _barButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _idPersonalizadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _encadenamiento2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _campo1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _campo2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _idMantenimientoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _importeAdicional1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _importeAdicional2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _fechaAprobado1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _noContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _itemForEncadenamiento2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCampo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForImporteAdicional1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' In an AdvBandedGridView a column is shown only while it belongs to a band. Inside the band
    ''' its place is given by RowIndex and ColVIndex, so one band can stack columns on several rows.
    ''' A column added without an OwnerBand stays hidden even if Visible is True.
    ''' </summary>
    Friend WithEvents _gridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents _colIdProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _gridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colConceptoAdic5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colPrecioVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colPorcDescuento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colDescuento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTasaIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colImporteVentaTotal2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colMoneda4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTipoCambio4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNumeroSerie3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colAlmacen3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colArea3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colFechaCaducidad3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colId As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colUId As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colImporteVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNValor116 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNValor26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colImporteVentaIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colPrecio3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _idProveedorSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _impresionesSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _impresiones2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _fechaFirma2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _uIdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _cadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _anoAprobacionSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _itemForImpresiones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFechaFirma1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForImpresiones2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFechaFirma2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForUId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForConcepto2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _barButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem16 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A search lookup stores the ValueMember value of the chosen row in EditValue. Its popup uses
    ''' its own GridView, separate from the views of the main grids, so column settings on one view
    ''' do not carry over to the other.
    ''' </summary>
    Friend WithEvents _repositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _colCodigoBarra3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colModelo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colNParte2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colNSerie2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colSku As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colImpuesto33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colRetencionIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colClass23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _repositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents _catalogos1BindingSource As BindingSource
    Friend WithEvents _barButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _facturasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _selloSatTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _uuidSatTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _fechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _resultadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _itemForFacturas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCertificado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCertificadoSat As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForResultado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _layoutGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _seleccionadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _itemForSeleccionado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _layoutGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _colGrupo6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The value of a BarEditItem is in its EditValue, and its editor comes from the repository
    ''' item assigned to its Edit property. That repository item can be shared the same way as grid
    ''' repository items.
    ''' </summary>
    Friend WithEvents _barCodeItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' SetError with a non-empty string shows the error icon next to the control, and an empty
    ''' string removes it. The icon stays until it is cleared again, even after the value has been
    ''' corrected.
    ''' </summary>
    Friend WithEvents _errorProvider1 As ErrorProvider
    Friend WithEvents _barButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _colObservaciones3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colIdProductoParent As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colIdPromo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNumSuc3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _obrasBindingSource As BindingSource
    Friend WithEvents _repositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents _colValor114 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colValor43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colValor53 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _repositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents _bandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _barButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Editors on tabs that are not selected still exist and keep their bound values. Only their
    ''' layout is hidden, so validation and binding still apply to them.
    ''' </summary>
    Friend WithEvents _tabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents _item4Group As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _itemForSello As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForCadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForAnoAprobacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForSerie As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFolio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForNumeroAprobacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForUuidSat As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _item2Group As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _itemForUserAprobado1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFechaAprobado1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForUserAprobado2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _itemForFechaAprobado2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _formaPagoCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _layoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _barButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Bands own their columns. Hiding, moving or removing a band hides or moves every column
    ''' inside it, and band order decides column order across the view.
    ''' </summary>
    Friend WithEvents _gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents _colNombreTipoProd4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents _gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents _gridBand45 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents _barButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A StandaloneBarDockControl lets a bar dock inside a container control instead of at an edge
    ''' of the form.
    ''' </summary>
    Friend WithEvents _standaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    ''' <summary>
    ''' This BarManager is separate from the item manager of _ribbonControl1. A bar item belongs to
    ''' a single manager, so an item created for the ribbon cannot be placed on a bar of this
    ''' manager, and the reverse is also true.
    ''' </summary>
    Friend WithEvents _barManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents _herramientasBar As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' The BarManager docks bars at the form edges through these four dock controls. A bar assigned
    ''' to an edge with no dock control has nowhere to dock.
    ''' </summary>
    Friend WithEvents _barDockControlTop6 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockControlBottom9 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockControlLeft8 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockControlRight6 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _colFecha14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colFecha24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colFecha33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTipoFactorIsr As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTipoFactorIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTasaIeps As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTasaRetencionIsr As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTasaRetencionIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _barButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _nValor1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _nValor2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _ribbonGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _actionButton37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _lookUpEditor8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents _actionButton39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _actionButton43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _actionButton46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _documentTypeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _colIdDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _actionButton52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _actionButton55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _actionButton57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

#Region "Declaraciones"
    Private _historyTracker As HistoryTracker
    Private _auxText As String
    Private _formMode As FormModeState
    ''' <summary>
    ''' Double stores binary fractions, so most cent amounts are not exact; for example 0.1 + 0.2
    ''' gives 0.30000000000000004. A total summed from many lines can differ from the exact decimal
    ''' amount in the last digits, so comparing or printing it needs rounding to the currency's
    ''' decimals first.
    ''' </summary>
    Private _grandTotal As Double
    ''' <summary>
    ''' The same Double rounding behaviour applies here as for _grandTotal.
    ''' </summary>
    Private _secondaryTotal As Double
    ''' <summary>
    ''' This is a public field, not a property, so Windows Forms data binding and property-change
    ''' notifications do not see it. An Int32 holds up to 2,147,483,647, and the field reads 0 until
    ''' assigned. Arithmetic past that limit raises OverflowException under the default Visual Basic
    ''' integer checks.
    ''' </summary>
    Public DocumentId As Int32
    ''' <summary>
    ''' A Date field cannot be Nothing-as-null. Left unassigned it equals Date.MinValue, so a value
    ''' that was never set can only be detected by comparing with Date.MinValue.
    ''' </summary>
    Public DocumentDate As Date
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string. The Visual Basic = operator treats
    ''' Nothing and "" as equal, but calling a member such as Length or Trim on Nothing throws
    ''' NullReferenceException. String.IsNullOrEmpty covers both cases.
    ''' </summary>
    Public DocumentName As String
    Private _currentIndex As Integer
    ''' <summary>
    ''' Hashtable keys are unique. Add with an existing key throws ArgumentException, while
    ''' assigning through the indexer overwrites the old value. Reading a key that is not present
    ''' returns Nothing instead of throwing. Keys and values are Object, so a value type comes back
    ''' boxed and must be converted to its type; an Int32 key 5 and an Int64 key 5 are different
    ''' keys.
    ''' </summary>
    Private _filterTable As Hashtable
    ''' <summary>
    ''' Hashtable.Count does not update this field. The two agree only while every change to
    ''' _filterTable also updates _filterCount.
    ''' </summary>
    Private _filterCount As Int32
    Private _detailViewState As DetailViewState
    Private _documentsRefreshHandler As DocumentsRefreshHandler
    Private _detailsLoadedHandler As DetailsLoadedHandler
    Private _detailsRefreshHandler As DetailsRefreshHandler
    ''' <summary>
    ''' The same Hashtable rules apply here as for _filterTable. Hashtable allows many readers with
    ''' one writer at a time, so filling it from a BackgroundWorker while the UI thread reads or
    ''' writes it needs a lock.
    ''' </summary>
    Private _secondaryFilterTable As Hashtable
#End Region

End Class
End Namespace
