' Declares the controls and state fields of a ribbon form split across partial class parts. The
' controls include a grid with banded and plain columns, layout groups and items, two editors, a
' binding source, bar dock controls and ribbon page elements. The state covers an edit mode, two
' totals, the current document's identity, a position index, two filter tables with a counter, a
' detail view state and three handler references. No field here has an initializer, so each starts
' at its type's default value.
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class CatalogMaintenanceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents _gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _mainLayoutGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _layoutGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _layoutGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _layoutGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' BandedGridColumn fields can be placed in a GridBand such as _gridBand45. The fields typed as
    ''' plain GridColumn further down have no band placement of their own.
    ''' </summary>
    Friend WithEvents _colConceptoAdic5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colPrecioVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colPorcDescuento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colDescuento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colImporteVentaTotal2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colMoneda4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colTipoCambio4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNumeroSerie3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colAlmacen3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colArea3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colFechaCaducidad3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colUId As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colImporteVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNValor116 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNValor26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colPrecio3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _uIdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _anoAprobacionSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _itemForUId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _colCodigoBarra3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colModelo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colNParte2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colNSerie2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colImpuesto33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colClass23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _layoutGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _layoutGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _colGrupo6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _colObservaciones3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colNumSuc3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' A BindingSource keeps a current position over its data and raises change notifications to
    ''' the controls bound to it.
    ''' </summary>
    Friend WithEvents _obrasBindingSource As BindingSource
    Friend WithEvents _colValor114 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colValor43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colValor53 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _item4Group As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _itemForAnoAprobacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents _item2Group As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents _colNombreTipoProd4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _gridBand45 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents _barDockControlTop6 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockControlBottom9 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockControlLeft8 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockControlRight6 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _colFecha14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colFecha24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents _colFecha33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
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
    ''' Both totals are Double and start at 0.0, so they hold binary floating-point values rather
    ''' than exact decimal amounts.
    ''' </summary>
    Private _grandTotal As Double
    Private _secondaryTotal As Double
    ''' <summary>
    ''' These are public fields rather than properties, so any caller can set them without
    ''' validation. Until they are set, DocumentId is 0, DocumentDate is Date.MinValue and
    ''' DocumentName is Nothing.
    ''' </summary>
    Public DocumentId As Int32
    Public DocumentDate As Date
    Public DocumentName As String
    ''' <summary>
    ''' Starts at 0, which is also a valid first position, so an unset index can't be told apart
    ''' from the first one by its value.
    ''' </summary>
    Private _currentIndex As Integer
    ''' <summary>
    ''' Starts as Nothing and must be created before use. Hashtable is non-generic, so keys and
    ''' values are Object, and reading a missing key returns Nothing instead of throwing.
    ''' </summary>
    Private _filterTable As Hashtable
    ''' <summary>
    ''' This counter is a separate Int32 starting at 0, and nothing in its declaration links it to
    ''' _filterTable.Count.
    ''' </summary>
    Private _filterCount As Int32
    Private _detailViewState As DetailViewState
    ''' <summary>
    ''' These handler references start as Nothing, so each must be assigned before any of its
    ''' members are used.
    ''' </summary>
    Private _documentsRefreshHandler As DocumentsRefreshHandler
    Private _detailsLoadedHandler As DetailsLoadedHandler
    Private _detailsRefreshHandler As DetailsRefreshHandler
    ''' <summary>
    ''' The same rules apply as for _filterTable: it starts as Nothing, and its keys and values are
    ''' Object.
    ''' </summary>
    Private _secondaryFilterTable As Hashtable
#End Region

End Class
End Namespace
