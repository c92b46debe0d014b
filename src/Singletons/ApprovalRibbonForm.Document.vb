' Keeps a ribbon form's document-level state and updates the screen as each value is assigned.
' Setting DocumentNumber rewrites the status caption and, when the number is non-empty, the
' information panel. Setting MovementType clears the documents and details tables for mode 0, then
' sets which lookups, the grid and the quantity and cost columns can be used. Total, Price and
' Discount store their value, with Price and Discount also writing a label, and then call
' RecalculateTotals. Several public properties read and write private fields with unrelated names.
' ProcessDialogKey opens help for one key and then passes every key on.
Option Compare Text

Namespace Singletons
Partial Public NotInheritable Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private _documentNumber As String
    Public Property XMLFileBase As String

    Private _movementType As StandardModuleTwo.ModeFlagsThree

    Private _price As Double

    Public Property DocumentNumber As String
        Get
            Return _documentNumber
        End Get
        Set(value As String)
            _documentNumber = value
            ' The caption is rewritten on every assignment, including an empty one, so it always
            ' shows the current number.
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), TextJoin.Concat(SecondaryResource.GetString2(3613710), _documentNumber))
            ' Option Compare Text makes this a text comparison, and in Visual Basic Nothing equals
            ' "", so a Nothing or empty number leaves the panel showing its previous text.
            If value <> "" Then
                Captions.SetText(ScreenMembers.GetInformacionDocumentoPanel(Me), TextJoin.Concat(SecondaryResource.GetString2(2865802), _documentNumber))
            End If
        End Set
    End Property

    Public Property MovementType As StandardModuleTwo.ModeFlagsThree
        Get
            Return _movementType
        End Get
        Set(value As StandardModuleTwo.ModeFlagsThree)
            _movementType = value
            ' Case 0 handles only the enum's zero value; every other value, including one outside
            ' the enum, goes to Case Else.
            Select Case value
                Case 0
                    ' Both tables are emptied before the enabled states are applied, so mode 0
                    ' starts with no document or detail rows.
                    TableSetup.Clear(TableAccessor.GetDocumentsTable(ScreenMembers.GetSYSAVIA(Me)))
                    TableSetup.Clear(TableAccessor.GetDetailsTable(ScreenMembers.GetSYSAVIA(Me)))
                    ' Each flag is a resource constant compared with zero: a nonzero constant
                    ' enables the control, and zero disables it.
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetNumSucLookUpEdit(Me), PrimaryResource.GetConstant(1445020) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetTipoMovimientoLookUpEdit(Me), PrimaryResource.GetConstant(1445024) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetAlmacenLookUpEdit(Me), PrimaryResource.GetConstant(1445028) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetGridControl1(Me), PrimaryResource.GetConstant(1445032) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColCantidad(Me)), PrimaryResource.GetConstant(1445036) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColPrecioCosto(Me)), PrimaryResource.GetConstant(1445040) <> 0)
                Case Else
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetNumSucLookUpEdit(Me), PrimaryResource.GetConstant(1445044) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetTipoMovimientoLookUpEdit(Me), PrimaryResource.GetConstant(1445048) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetAlmacenLookUpEdit(Me), PrimaryResource.GetConstant(1445052) <> 0)
                    EnabledStateSetter.SetEnabled(ScreenMembers.GetGridControl1(Me), PrimaryResource.GetConstant(1445056) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColCantidad(Me)), PrimaryResource.GetConstant(1445060) <> 0)
                    GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColPrecioCosto(Me)), PrimaryResource.GetConstant(1445064) <> 0)
                    ' IfNull turns a missing setting into "", so only a non-empty setting reaches
                    ' the next line.
                    If AppSettings.IfNull(StandardModuleOne.ReadSetting(PrimaryResource.GetConstant(1445068), NumberText.FromInteger(PrimaryResource.GetConstant(1445072)), SecondaryResource.GetString2(62590), PrimaryResource.GetConstant(1445076) <> 0), "") <> "" Then
                        ' This second SetAllowEdit call replaces the cost-column choice made just
                        ' above whenever the setting is present.
                        GridOptions.SetAllowEdit(GridOptions.GetOptionsColumn(ScreenMembers.GetColPrecioCosto(Me)), PrimaryResource.GetConstant(1445084) <> 0)
                    End If
            End Select
        End Set
    End Property

    Public Property Total As Double
        Get
            ' Total is backed by _subtotalAmount, so reading Total returns that field directly.
            Return _subtotalAmount
        End Get
        Set(value As Double)
            _subtotalAmount = value
            ' The field is stored before RecalculateTotals runs, so RecalculateTotals sees the new
            ' amount. Unlike Price and Discount, Total updates no label here.
            RecalculateTotals()
        End Set
    End Property

    Public Property Price As Double
        Get
            Return _price
        End Get
        Set(value As Double)
            _price = value
            ' The label is written before RecalculateTotals, so the label already shows the new price
            ' when RecalculateTotals runs.
            Captions.SetCaption(ScreenMembers.GetImporteLbl(Me), TextJoin.Concat(SecondaryResource.GetString2(3613769), _price))
            RecalculateTotals()
        End Set
    End Property

    Public Property Discount As Double
        Get
            Return _discount
        End Get
        Set(value As Double)
            _discount = value
            ' Discount follows the same order as Price: store the value, update its label, then
            ' recalculate.
            Captions.SetCaption(ScreenMembers.GetDescuentoLbl(Me), TextJoin.Concat(SecondaryResource.GetString2(3613822), _discount))
            RecalculateTotals()
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter pass the Hashtable reference through without copying it, so changes
    ''' made through either reference are seen by both.
    ''' </summary>
    Public Property CamposValidarDocumentos As Hashtable
        Get
            Return _lookupCache
        End Get
        Set(value As Hashtable)
            _lookupCache = value
        End Set
    End Property

    ''' <summary>
    ''' The property's name begins with an underscore and it wraps _onLoadFunction.
    ''' </summary>
    Public Property _OnLoadFuncion As Integer
        Get
            Return _onLoadFunction
        End Get
        Set(value As Integer)
            _onLoadFunction = value
        End Set
    End Property

    Public Property DSMergeClosing As DataSet
    Public Property EscaneoColumna As String
    Public Property EscaneoAcumulado As Boolean

    ''' <summary>
    ''' CargaCompleta and _isDirty are the same storage, so writing either name changes the other.
    ''' </summary>
    Public Property CargaCompleta As Boolean
        Get
            Return _isDirty
        End Get
        Set(value As Boolean)
            _isDirty = value
        End Set
    End Property

    Public Property NValor3 As Object
        Get
            Return _lastValue
        End Get
        Set(value As Object)
            _lastValue = value
        End Set
    End Property

    ''' <summary>
    ''' IsSurtiendoTraspaso reads and writes _isPrinting, so both names always hold the same value.
    ''' </summary>
    Public Property IsSurtiendoTraspaso As Boolean
        Get
            Return _isPrinting
        End Get
        Set(value As Boolean)
            _isPrinting = value
        End Set
    End Property

    Public Property TipoMovimientoDefault As Object
    Public Property IsPegandoExcel As Boolean
    Public Property NoPreguntarCantidad As Double

    ''' <summary>
    ''' Both events use delegates with a ByRef DataSet, so a handler can replace the DataSet the
    ''' raiser passed in.
    ''' </summary>
    Public Event DataSetProcessing As DataSetProcessor
    Public Event DataSetLoaded As ColumnLayout

    Public Property BeforeSaveSubDelegated As ApprovalInfo
        Get
            Return _approvalInfo
        End Get
        Set(value As ApprovalInfo)
            _approvalInfo = value
        End Set
    End Property

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            ' When the key matches, help opens, but control still reaches RouteKey, so the key is
            ' also handled normally.
            Case CType(PrimaryResource.GetConstant(1445556), Keys)
                ScreenHelp.OpenHelp(Me)
        End Select
        ' RouteKey's result is returned as is and tells the framework whether the key was handled.
        Return BaseMethodCaller.RouteKey(Me, keyData)
    End Function

    Public Event MovementChanged As AuditInfo

    Public Delegate Sub DataSetProcessor(ByRef ds As DataSet)
    Public Delegate Sub ColumnLayout(ByRef ds As DataSet)
    Public Delegate Sub ApprovalInfo(ByRef ds As DataSet)
    ''' <summary>
    ''' AuditInfo passes the movement type as a plain Integer, not as ModeFlagsThree.
    ''' </summary>
    Public Delegate Sub AuditInfo(HasChanges As Boolean, TipoMovimiento As Integer)

    ''' <summary>
    ''' Called by the Total, Price and Discount setters after each one stores its new value.
    ''' </summary>
    Private Sub RecalculateTotals()
    End Sub

End Class
End Namespace
