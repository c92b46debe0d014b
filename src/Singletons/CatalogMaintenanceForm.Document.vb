' Holds a sales-style document's number, type, discount and subtotal for this ribbon form, and
' pushes every change into captions, labels, lookup editors and grid editability. Assigning
' DocumentNumber refreshes the status and label text. Assigning DocumentType either clears the
' dataset tables and sets one editing state, or sets an alternative state that a stored setting
' can further adjust. Discount and Subtotal both end in RecalculateTotals, so the total captions
' follow whichever was set last. The events pass their argument ByRef, and ProcessDialogKey opens
' help for one key before passing every key on.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Namespace Singletons
Partial Public NotInheritable Class CatalogMaintenanceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Ribbon groups, bar buttons, a lookup repository item, a label and a banded grid column are
    ''' declared WithEvents so Handles clauses elsewhere in the class can bind to their events.
    ''' </summary>
    Friend WithEvents ribbonGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents actionButton37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lookUpEditor8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents actionButton39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents actionButton43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents actionButton46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents documentTypeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colIdDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents actionButton52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents actionButton55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents actionButton57 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' These are backing fields whose setters do more than store. Writing a field directly skips
    ''' the caption refresh and the total recalculation.
    ''' </summary>
    Private _documentNumber As String
    Private _discount As Double
    Private _subtotal As Double

#Region "Delegados"
    ''' <summary>
    ''' Every delegate takes its argument ByRef, so a handler may replace the form or DataSet
    ''' instance that the raiser passed in.
    ''' </summary>
    Public Delegate Sub FormModeState(ByRef VentasForm As CatalogMaintenanceForm)
    Public Event Ev_FormularioCargado As FormModeState
    Public Delegate Sub DetailViewState(ByRef dtDocumentos As DataSet)
    Public Event Ev_ValidacionCamposExtra As DetailViewState

    Public Delegate Sub DocumentsRefreshHandler(ByRef dtDocumentos As DataSet)
    Public Event Ev_OnAsignarPlantillasEspecificas As DocumentsRefreshHandler

    Public Delegate Sub DetailsLoadedHandler(ByRef dtDetalleCompras As DataSet)
    Public Event Ev_OnBuscarPlantillasEspecificas As DetailsLoadedHandler

    Public Delegate Sub DetailsRefreshHandler(ByRef dtDetalleCompras As DataSet)
    Public Event Ev_NuevoDocumento As DetailsRefreshHandler

#End Region
    ''' <summary>
    ''' OtraFormaPago and Ninguna have no explicit values, so they take 2 and 3 after Credito = 1.
    ''' </summary>
    Public Enum SelectionOption
        Contado = 0
        Credito = 1
        OtraFormaPago
        Ninguna
    End Enum

    Public Property DocumentNumber As String
        Get
            Return _documentNumber
        End Get
        Set(value As String)
            _documentNumber = value
            ' The status caption is rewritten on every assignment, including an empty number.
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), TextJoin.Concat(SecondaryResource.GetString2(3613710), _documentNumber))
            ' The label changes only when the value differs from the empty string under a
            ' resource-supplied comparison flag. An empty number leaves the label's previous text
            ' in place.
            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1827292) <> 0) <> 0 Then
                Captions.SetText(ScreenMembers.GetDocumentTypeLabel(Me), TextJoin.Concat(SecondaryResource.GetString2(2865802), _documentNumber))
            End If
        End Set
    End Property

    Public Property DocumentType As StandardModuleTwo.ModeFlagsThree
        Get
            ' The getter and setter share _documentService, so this property reads back exactly
            ' what was last assigned.
            Return _documentService
        End Get
        Set(value As StandardModuleTwo.ModeFlagsThree)
            _documentService = value
            ' Only Initial clears the tables. Every other value keeps the loaded rows and sets the
            ' same five controls from a separate group of constants.
            Select Case value
                Case StandardModuleTwo.ModeFlagsThree.Initial
                    ' Both the documents table and the details table are emptied before the
                    ' editors are reconfigured, so no leftover rows stay visible in the new state.
                    TableSetup.Clear(TableAccessor.GetDocumentsTable(ScreenMembers.GetSYSAVIA(Me)))
                    TableSetup.Clear(TableAccessor.GetDetailsTable(ScreenMembers.GetSYSAVIA(Me)))
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetNumSucLookUpEdit(Me), PrimaryResource.GetConstant(1827296) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetTipoMovimientoLookUpEdit(Me), PrimaryResource.GetConstant(1827300) <> 0)
                    GridOptions.SetEditable(GridOptions.GetOptionsBehavior(ScreenMembers.GetGridView1(Me)), PrimaryResource.GetConstant(1827304) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColCantidad(Me)), PrimaryResource.GetConstant(1827308) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColPrecioVenta(Me)), PrimaryResource.GetConstant(1827312) <> 0)
                Case Else
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetNumSucLookUpEdit(Me), PrimaryResource.GetConstant(1827316) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetTipoMovimientoLookUpEdit(Me), PrimaryResource.GetConstant(1827320) <> 0)
                    GridOptions.SetEditable(GridOptions.GetOptionsBehavior(ScreenMembers.GetGridView1(Me)), PrimaryResource.GetConstant(1827324) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColCantidad(Me)), PrimaryResource.GetConstant(1827328) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColPrecioVenta(Me)), PrimaryResource.GetConstant(1827332) <> 0)
                    ' The setting is coalesced to an empty string before the comparison, so a
                    ' missing value behaves like an empty one and leaves the price-column flag
                    ' from the previous line unchanged.
                    If TextComparison.Compare(AppSettings.IfNull(BoxedValue.GetObjectValue(StandardModuleOne.ReadSetting(PrimaryResource.GetConstant(1827336), NumberText.FromInteger(PrimaryResource.GetConstant(1827340)), SecondaryResource.GetString2(62590), PrimaryResource.GetConstant(1827344) <> 0)), ""), "", PrimaryResource.GetConstant(1827348) <> 0) <> 0 Then
                        ' When the setting is non-empty, this call runs after the line above and
                        ' overrides the price column's edit flag.
                        GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColPrecioVenta(Me)), PrimaryResource.GetConstant(1827352) <> 0)
                    End If
            End Select
        End Set
    End Property

    Public Property Discount As Double
        Get
            Return _discount
        End Get
        Set(value As Double)
            ' The field is stored first so that RecalculateTotals reads the new discount.
            _discount = value
            RecalculateTotals()
        End Set
    End Property

    Public Property Subtotal As Double
        Get
            Return _subtotal
        End Get
        Set(value As Double)
            _subtotal = value
            ' The subtotal caption shows the raw Double concatenated into the text, and the total
            ' is then recomputed from it.
            Captions.SetCaption(ScreenMembers.GetSubTotalLbl(Me), TextJoin.Concat(SecondaryResource.GetString2(3613822), _subtotal))
            RecalculateTotals()
        End Set
    End Property

    Public Property _OnLoadFuncion As Integer
    Public Property CamposValidarDocumentos As Hashtable
    Public Property TipoMovimientoNuevo As Integer

    ''' <summary>
    ''' When the matching key opens help, execution falls through without returning, so RouteKey
    ''' still receives that same key afterwards.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            Case PrimaryResource.GetConstant(1827384)
                ScreenHelp.OpenHelp(Me)
        End Select
        Return BaseMethodCaller.RouteKey(Me, keyData)
    End Function

    ''' <summary>
    ''' The total is the subtotal less the discount.
    ''' </summary>
    Private Sub RecalculateTotals()
        ' For example, a subtotal of 100 and a discount of 15 give 85. The result is not clamped,
        ' so a discount of 120 yields -20.
        _grandTotal = _subtotal - _discount
        ' ToString uses the current culture's default numeric format, with no fixed number of
        ' decimals.
        DescuentoLbl.Caption = _discount.ToString()
        TotalLbl.Caption = _grandTotal.ToString()
    End Sub
End Class
End Namespace
