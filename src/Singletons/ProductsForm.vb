Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports ElraDor.MbDataSet
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Namespace Singletons
Partial Class ProductsForm

    ''' <summary>
    ''' Handlers are attached after InitializeComponent because the controls they hook do not exist
    ''' before that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.FormClosing, AddressOf ProductsForm_FormClosing
        AddHandler Me.Load, AddressOf ProductsForm_Load
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        ' DoWork runs on a thread-pool thread, so it must not touch controls. RunWorkerCompleted
        ' is raised back on the UI thread when the worker is started from it.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler TextEdit1.ButtonClick, AddressOf TextEdit1_ButtonClick
        AddHandler TextEdit1.EditValueChanged, AddressOf TextEdit1_EditValueChanged
        AddHandler TextEdit1.KeyDown, AddressOf TextEdit1_KeyDown
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        ' This editor shares RepositoryItemButtonEdit1's handler, so any change there affects both
        ' editors.
        AddHandler RepositoryItemButtonEdit2.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler RepositoryItemButtonEdit3.ButtonClick, AddressOf RepositoryItemButtonEdit3_ButtonClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler ButtonEdit1.KeyDown, AddressOf ButtonEdit1_KeyDown
        AddHandler ButtonEdit1.EditValueChanged, AddressOf ButtonEdit1_EditValueChanged
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler ButtonEdit2.EditValueChanged, AddressOf ButtonEdit2_EditValueChanged
        AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
        AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
        AddHandler BarButtonItem38.ItemClick, AddressOf BarButtonItem38_ItemClick
        AddHandler BarButtonItem39.ItemClick, AddressOf BarButtonItem39_ItemClick
        AddHandler BarButtonItem40.ItemClick, AddressOf BarButtonItem40_ItemClick
    End Sub

    Private _currentRow As DataRow
    ''' <summary>
    ''' This is plain storage with no change notification. It holds Nothing until something assigns
    ''' it.
    ''' </summary>
    Public Property CurrentRow As DataRow
        Get
            Return _currentRow
        End Get
        Set(value As DataRow)
            _currentRow = value
        End Set
    End Property

    Public Property SearchTime As Integer = PrimaryResource.GetConstant(1435772)

    ''' <summary>
    ''' A field initializer does not run the property setter, so the setter's side effect does not
    ''' happen for this starting value.
    ''' </summary>
    Private _filtersVisible As Boolean = PrimaryResource.GetConstant(1435776) <> 0
    ''' <summary>
    ''' The getter reads only the stored flag. Writing _filtersVisible directly would leave the
    ''' displayed state out of step.
    ''' </summary>
    Public Property FiltersVisible As Boolean
        Get
            Return _filtersVisible
        End Get
        Set(value As Boolean)
            _filtersVisible = value
            If value Then
                ValueHolder266.SetValue(InstanceHolder3562.GetTarget(Me), PrimaryResource.GetConstant(1434244) <> 0)
            Else
                ValueHolder266.SetValue(InstanceHolder3562.GetTarget(Me), PrimaryResource.GetConstant(1434248) <> 0)
            End If
        End Set
    End Property

    Private _caption As String
    ''' <summary>
    ''' The setter both stores the value and pushes it to the form, so assign through the property,
    ''' not the field.
    ''' </summary>
    Public Property Caption As String
        Get
            Return _caption
        End Get
        Set(value As String)
            _caption = value
            SingletonHolder32427.SetText(Me, value)
        End Set
    End Property

    ''' <summary>
    ''' This starts as an empty string, so reads never see Nothing unless Nothing is assigned.
    ''' </summary>
    Private _statusText As String = ""
    Public Property StatusText As String
        Get
            Return _statusText
        End Get
        Set(value As String)
            _statusText = value
            SingletonHolder32031.SetCaption(SingletonHolder28925.GetTarget(Me), value)
        End Set
    End Property

    ''' <summary>
    ''' The caption built in the setter is not shown for this starting value; it only appears after
    ''' the first assignment to MaxRows.
    ''' </summary>
    Private _maxRows As Integer = PrimaryResource.GetConstant(1435780)
    Public Property MaxRows As Integer
        Get
            Return _maxRows
        End Get
        Set(value As Integer)
            _maxRows = value
            SingletonHolder3216.SetCaption(StaticHolder313.GetTarget(Me), Sentinel0239.Format(SecondaryResource.GetString2(209691), value))
        End Set
    End Property

    Public Property _ValorBuscar As String = ""
    Public Property _ViewVentas As Boolean = PrimaryResource.GetConstant(1435784) <> 0

    Private _state As Integer = PrimaryResource.GetConstant(1435788)
    ''' <summary>
    ''' Field initializers run before the constructor body, so FormContext receives this form before
    ''' InitializeComponent has created its controls.
    ''' </summary>
    Private _context As FormContext = New FormContext(Me)
    ''' <summary>
    ''' This field starts as Nothing.
    ''' </summary>
    Private _history As HistoryTracker

    Public Property LookupsDinamicos As GridBindingHolder

    ''' <summary>
    ''' Only one key is checked here, and the help call depends on FiltersVisible. Every key,
    ''' including that one, still goes to RouteKey, whose result decides whether the key is handled.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case CType(PrimaryResource.GetConstant(1434296), Keys)
                If FiltersVisible Then
                    SingletonHolder0087.OpenHelp(Me)
                End If
        End Select
        Return SingletonHolder15337.RouteKey(Me, keyData)
    End Function

    Public Property Localizer As FormLocalizer
End Class
End Namespace
