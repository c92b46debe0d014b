Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
Partial Public NotInheritable Class AdministrationForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private _pendingText As String = ""
    Public Property LayoutName As String = ""
    ''' <summary>
    ''' Read through PrimaryResource.GetConstant for each new instance. In Visual Basic, field
    ''' initializers run before the body of Sub New, so this value and the other initialized fields
    ''' are already set when InitializeComponent and CargarForma run.
    ''' </summary>
    Public Property IDMenu As Integer = PrimaryResource.GetConstant(1357792)
    Public Property Tabla As String = ""
    ''' <summary>
    ''' Each form instance starts with its own empty DataSet.
    ''' </summary>
    Public Property ds As DataSet = New DataSet()
    ''' <summary>
    ''' A constant becomes True for any nonzero value. The same rule applies to the other Boolean
    ''' fields read this way.
    ''' </summary>
    Private _optionEnabled As Boolean = PrimaryResource.GetConstant(1357796) <> 0
    Private _fallbackText As String = ""
    Public Property Titulo2 As String = ""
    Public Property FiltroBinding As String = ""
    ''' <summary>
    ''' There is no initializer, so this stays Nothing until a caller assigns a row. The same holds
    ''' for drS, Reloader, _history and Localizer.
    ''' </summary>
    Public Property dr As DataRow
    Public Property drS As DataRow()
    ''' <summary>
    ''' The mode is kept in this field and exposed through GetAccessMode and SetAccessMode. Setting
    ''' the field directly does not update the display.
    ''' </summary>
    Private _accessMode As AccessMode = CType(PrimaryResource.GetConstant(1357800), AccessMode)
    ''' <summary>
    ''' As with the access mode, only SetViewState refreshes the display, so assigning the field
    ''' alone leaves it stale.
    ''' </summary>
    Private _viewState As ViewState = CType(PrimaryResource.GetConstant(1357804), ViewState)
    ''' <summary>
    ''' The default message comes from SecondaryResource.GetString2 once per instance. Changing it
    ''' later affects only this form.
    ''' </summary>
    Public Property _Msg As String = SecondaryResource.GetString2(3078430)
    ''' <summary>
    ''' GetOptionValue, GetDisplayText and GetOptionText each build their own ReportOptions and
    ''' never read this property, so assigning it does not change their results.
    ''' </summary>
    Public Property Reloader As ReportOptions
    Private _history As HistoryTracker
    ''' <summary>
    ''' Read from QueryKeys.KeyNames when the instance is created. Later changes to this property do
    ''' not touch QueryKeys.
    ''' </summary>
    Public Property QueryArg As String() = QueryKeys.KeyNames
    Public Property QueryID As Integer = PrimaryResource.GetConstant(1357808)
    Public Property SubQueryParams As String = ""
    Private _extraText As String = ""
    ''' <summary>
    ''' This field holds the state, but only SetBarsVisible changes the items on screen.
    ''' </summary>
    Private _barsVisible As Boolean = PrimaryResource.GetConstant(1357812) <> 0
    ''' <summary>
    ''' Only SetNewRowVisible pushes this value to the grid. Assigning the field alone leaves the
    ''' grid as it was.
    ''' </summary>
    Private _newRowVisible As Boolean = PrimaryResource.GetConstant(1357816) <> 0
    Private _extraFlag As Boolean = PrimaryResource.GetConstant(1357820) <> 0
    Public Property _ColumnaEditableFieldName As String = SecondaryResource.GetString2(54840)
    ''' <summary>
    ''' CType on an enum does not check the value. If the constant is 0 or above 3, the field holds
    ''' a ColumnDataType that matches none of the named members.
    ''' </summary>
    Public Property _ColumnaEditableDatatype As ColumnDataType = CType(PrimaryResource.GetConstant(1357824), ColumnDataType)
    Public Property Localizer As Localizer

#Region "Enums"
    ''' <summary>
    ''' ReadOnly and Editable get the implicit values 0 and 1. ReadOnly is bracketed because it is a
    ''' Visual Basic keyword.
    ''' </summary>
    Public Enum AccessMode
        [ReadOnly]
        Editable
    End Enum

    ''' <summary>
    ''' Default, Secondary and DataSource are 0, 1 and 2, but LayoutsOnly is 10. Values 3 to 9 have
    ''' no name, so an integer converted to this type must use 10 for that state.
    ''' </summary>
    Public Enum ViewState
        ''' <summary>
        ''' Default is bracketed because it is a Visual Basic keyword. As the first member it gets
        ''' the value 0.
        ''' </summary>
        [Default]
        Secondary
        DataSource
        LayoutsOnly = 10
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so 0, the default of an unset variable, is not a named member.
    ''' </summary>
    Public Enum ColumnDataType
        ''' <summary>
        ''' These values are explicit, so texto is 1, Numeric is 2 and Numeros is 3, whatever order
        ''' the members are listed in.
        ''' </summary>
        texto = 1
        Numeric = 2
        Numeros = 3
    End Enum

    ''' <summary>
    ''' The values are implicit, so Idle is 0, Layouts is 1 and Registros is 2. Inserting a member
    ''' before Registros would change its value.
    ''' </summary>
    Public Enum ItemState
        Idle
        Layouts
        Registros
    End Enum

    Public Enum ToolbarMode
        Todos
        Second
        Third
        Fourth

    End Enum
#End Region

#Region "Functions"
    ''' <summary>
    ''' With Simplificado set, CargarForma is skipped and only the bar visibility is set, so
    ''' whatever CargarForma loads is never present in this mode.
    ''' </summary>
    Sub New(Optional Simplificado As Boolean = False)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        If Not Simplificado Then
            ' CargarForma runs before any of the handlers below are attached, so events it raises
            ' while loading do not reach them.
            CargarForma()
        Else
            ' This call goes through SetBarsVisible rather than assigning _barsVisible, so the two
            ' sub items are changed along with the field. A simplified form therefore starts with
            ' its bars matching the constant read here.
            Me.SetBarsVisible(PrimaryResource.GetConstant(1357828) <> 0)
        End If

        ' Load and the ready handler fire only after the constructor returns, so they see both the
        ' loaded and the simplified state.
        FormEvents.AttachLoad(Me, New EventHandler(AddressOf AdministrationForm2_Load))
        ' FormClosing is subscribed directly with AddHandler, while Load and Shown are subscribed
        ' through FormEvents helpers. A handler can stop the close by setting e.Cancel.
        AddHandler Me.FormClosing, AddressOf AdministrationForm2_FormClosing
        FormEvents.AttachShown(Me, New EventHandler(AddressOf AdministrationForm2_FormReady))

        ' Each AddHandler runs once per constructor call, so each handler is subscribed exactly
        ' once per form. Adding the same subscription again elsewhere would make the handler run
        ' twice per click.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        ' BarEditItem4 gets three subscriptions in a row: its edit value change and double click
        ' through FormEvents, then its plain ItemClick directly. A change to the item can
        ' therefore reach more than one of these handlers.
        FormEvents.AttachEditValueChanged(BarEditItem4, New EventHandler(AddressOf BarEditItem4_Changed))
        FormEvents.AttachItemDoubleClick(BarEditItem4, New DevExpress.XtraBars.ItemClickEventHandler(AddressOf BarEditItem4_ItemAction))
        AddHandler BarEditItem4.ItemClick, AddressOf BarEditItem4_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        ' GridView1 gets three subscriptions. Column filter changes and data source changes go
        ' through FormEvents, while the focused column change is attached directly on the next
        ' lines.
        FormEvents.AttachColumnFilterChanged(GridView1, New EventHandler(AddressOf GridView1_Changed))
        ' The handler's second parameter is plain EventArgs. Visual Basic relaxed delegate
        ' conversion still lets it subscribe to the view's more specific event signature.
        AddHandler GridView1.FocusedColumnChanged, AddressOf GridView1_FocusedColumnChanged
        FormEvents.AttachDataSourceChanged(GridView1, New EventHandler(AddressOf GridView1_Updated))
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        ' The ribbon's selected page change reaches RibbonControl1_Changed through the FormEvents
        ' helper rather than AddHandler.
        FormEvents.AttachSelectedPageChanged(RibbonControl1, New EventHandler(AddressOf RibbonControl1_Changed))
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        ' The ButtonPressed subscription is on the repository item, not on one editor. Every
        ' editor that uses RepositoryItemButtonEdit1 reaches the same handler.
        FormEvents.AttachButtonPressed(RepositoryItemButtonEdit1, New DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(AddressOf RepositoryItemButtonEdit1_ButtonPressed))
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
        AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
        AddHandler BarButtonItem38.ItemClick, AddressOf BarButtonItem38_ItemClick
        AddHandler BarButtonItem39.ItemClick, AddressOf BarButtonItem39_ItemClick
        ' The edit value change of RepositorySeleccionado is handled at repository level, like
        ' RepositoryItemButtonEdit1 above.
        FormEvents.AttachEditValueChanged(RepositorySeleccionado, New EventHandler(AddressOf RepositorySeleccionado_Changed))
        AddHandler SelectAllBtn.ItemClick, AddressOf SelectAllBtn_ItemClick
        AddHandler BarButtonItem40.ItemClick, AddressOf BarButtonItem40_ItemClick
        AddHandler BarButtonItem41.ItemClick, AddressOf BarButtonItem41_ItemClick
        AddHandler BarButtonItem42.ItemClick, AddressOf BarButtonItem42_ItemClick
        AddHandler BarButtonItem43.ItemClick, AddressOf BarButtonItem43_ItemClick
        AddHandler BarButtonItem44.ItemClick, AddressOf BarButtonItem44_ItemClick
        AddHandler BarButtonItem45.ItemClick, AddressOf BarButtonItem45_ItemClick
        AddHandler BarButtonItem50.ItemClick, AddressOf BarButtonItem50_ItemClick
        AddHandler BarButtonItem51.ItemClick, AddressOf BarButtonItem51_ItemClick
        AddHandler BarButtonItem52.ItemClick, AddressOf BarButtonItem52_ItemClick
        AddHandler BarButtonItem53.ItemClick, AddressOf BarButtonItem53_ItemClick
        AddHandler BarButtonItem54.ItemClick, AddressOf BarButtonItem54_ItemClick
        AddHandler BarButtonItem55.ItemClick, AddressOf BarButtonItem55_ItemClick
        AddHandler BarButtonItem56.ItemClick, AddressOf BarButtonItem56_ItemClick
        AddHandler BarButtonItem57.ItemClick, AddressOf BarButtonItem57_ItemClick
        AddHandler BarButtonItem58.ItemClick, AddressOf BarButtonItem58_ItemClick
        AddHandler BarButtonItem59.ItemClick, AddressOf BarButtonItem59_ItemClick
        AddHandler BarButtonItem60.ItemClick, AddressOf BarButtonItem60_ItemClick
        AddHandler RecargarDataBtn.ItemClick, AddressOf RecargarDataBtn_ItemClick
        AddHandler BarButtonItem61.ItemClick, AddressOf BarButtonItem61_ItemClick
        AddHandler BarButtonItem62.ItemClick, AddressOf BarButtonItem62_ItemClick
        AddHandler BarButtonItem63.ItemClick, AddressOf BarButtonItem63_ItemClick
        AddHandler BarButtonItem64.ItemClick, AddressOf BarButtonItem64_ItemClick
        AddHandler BarButtonItem65.ItemClick, AddressOf BarButtonItem65_ItemClick
        AddHandler BarButtonItem66.ItemClick, AddressOf BarButtonItem66_ItemClick
        AddHandler BarButtonItem67.ItemClick, AddressOf BarButtonItem67_ItemClick
        AddHandler BarButtonItem68.ItemClick, AddressOf BarButtonItem68_ItemClick
        AddHandler BarButtonItem69.ItemClick, AddressOf BarButtonItem69_ItemClick
        AddHandler BarButtonItem70.ItemClick, AddressOf BarButtonItem70_ItemClick
        AddHandler BarButtonItem71.ItemClick, AddressOf BarButtonItem71_ItemClick
        AddHandler BarButtonItem72.ItemClick, AddressOf BarButtonItem72_ItemClick
        ' Subscription order between different items does not decide which handler a click runs,
        ' so BarButtonItem33 being wired last has no effect on behaviour.
        AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
    End Sub

    ''' <summary>
    ''' Each call builds a new ReportOptions and parses again, so the value reflects the form's
    ''' state at the moment of the call.
    ''' </summary>
    Public Function GetOptionValue() As Double
        ' A fresh ReportOptions is created on each call. The BarEditItem4 value read through
        ' ScreenMembers is parsed and then converted with ToNumber.
        Dim options As New ReportOptions
        Return options.ToNumber(options.Parse(ScreenMembers.GetBarEditItem4(Me)))
    End Function

    ''' <summary>
    ''' The value is only stored. It takes effect on the next GetDisplayText call, and only when the
    ''' parsed caption there is empty.
    ''' </summary>
    Public Sub SetFallbackText(ByVal value As String)
        _fallbackText = value
    End Sub

    Public Function GetDisplayText() As String
        Dim options As New ReportOptions
        ' The BarEditItem4 value takes the same path as in GetOptionValue, except the parsed
        ' result is converted with ToText.
        Dim caption As String = options.ToText(options.Parse(ScreenMembers.GetBarEditItem4(Me)))
        ' The fallback text is used only when the parsed caption is empty. IIf evaluates both
        ' arguments and returns Object, so CStr converts the result back to String.
        Return CStr(IIf(caption = "", _fallbackText, caption))
    End Function

    Public Function GetOptionText() As String
        Dim options As New ReportOptions
        ' This uses ToCaption instead of ToText and applies no fallback, so an empty caption is
        ' returned as it is.
        Return options.ToCaption(options.Parse(ScreenMembers.GetBarEditItem4(Me)))
    End Function

    Public Function GetAccessMode() As AccessMode
        ' This returns the stored field, which may differ from the caption shown if the field was
        ' assigned without SetAccessMode.
        Return _accessMode
    End Function

    ''' <summary>
    ''' The field is stored before the display is updated, so GetAccessMode already returns the new
    ''' mode while Apply runs.
    ''' </summary>
    Public Sub SetAccessMode(ByVal value As AccessMode)
        _accessMode = value
        ' The mode is compared with a number read from PrimaryResource, not with a named
        ' AccessMode member. Every mode whose numeric value differs from that number gets the
        ' second caption.
        If value = PrimaryResource.GetConstant(1356432) Then
            ' Only BarStaticItem1 changes. Grid editability is not touched here and is handled
            ' separately by SetNewRowVisible.
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), SecondaryResource.GetString2(3407360))
        Else
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), SecondaryResource.GetString2(3404724))
        End If
    End Sub

    Public Function GetViewState() As ViewState
        ' This returns the stored field, which may differ from BarStaticItem2's caption if
        ' _viewState was assigned directly.
        Return _viewState
    End Function

    ''' <summary>
    ''' Only Default takes the first branch. Secondary, DataSource and LayoutsOnly all get the same
    ''' second string.
    ''' </summary>
    Public Sub SetViewState(ByVal value As ViewState)
        _viewState = value
        If value = ViewState.Default Then
            ' The caption string is looked up through SecondaryResource.GetString2 on each call,
            ' so nothing is cached between calls.
            Captions.SetCaption(ScreenMembers.GetBarStaticItem2(Me), SecondaryResource.GetString2(3418544))
        Else
            Captions.SetCaption(ScreenMembers.GetBarStaticItem2(Me), SecondaryResource.GetString2(3411939))
        End If
    End Sub

    Public Function GetBarsVisible() As Boolean
        ' This returns the field only. It is also the value that decides whether ProcessDialogKey
        ' opens help.
        Return _barsVisible
    End Function

    ''' <summary>
    ''' Both branches set the same two items, so every call fully replaces their visibility,
    ''' whatever it was before.
    ''' </summary>
    Public Sub SetBarsVisible(ByVal value As Boolean)
        ' The field is stored first and the branch then tests the field, so GetBarsVisible already
        ' reports the new value while the items are being changed.
        _barsVisible = value
        If _barsVisible Then
            ' Each constant is cast to BarItemVisibility with CType, which does not check the
            ' value. The two sub items can get different visibilities even within one branch.
            VisibilitySetter.SetVisibility(ScreenMembers.GetBarSubItem1(Me), CType(PrimaryResource.GetConstant(1356436), DevExpress.XtraBars.BarItemVisibility))
            VisibilitySetter.SetVisibility(ScreenMembers.GetBarSubItem2(Me), CType(PrimaryResource.GetConstant(1356440), DevExpress.XtraBars.BarItemVisibility))
        Else
            VisibilitySetter.SetVisibility(ScreenMembers.GetBarSubItem1(Me), CType(PrimaryResource.GetConstant(1356444), DevExpress.XtraBars.BarItemVisibility))
            VisibilitySetter.SetVisibility(ScreenMembers.GetBarSubItem2(Me), CType(PrimaryResource.GetConstant(1356448), DevExpress.XtraBars.BarItemVisibility))
        End If
    End Sub

    Public Function GetNewRowVisible() As Boolean
        Return _newRowVisible
    End Function

    ''' <summary>
    ''' Both branches write the same three grid settings, only with different constants. A call
    ''' therefore leaves no setting from the previous state behind.
    ''' </summary>
    Public Sub SetNewRowVisible(ByVal value As Boolean)
        ' The field is written before any grid setting, so GetNewRowVisible returns the new value
        ' even if one of the calls below throws.
        _newRowVisible = value
        If _newRowVisible Then
            ' Editability is set on the OptionsBehavior of GridView1. A nonzero constant becomes
            ' True.
            GridOptions.SetEditable(GridOptions.GetOptionsBehavior(ScreenMembers.GetGridView1(Me)), PrimaryResource.GetConstant(1356452) <> 0)
            ' This flag goes to GridControl1 through GridFlagSetter, not to the view, so the
            ' control and its view are both updated by one call.
            GridFlagSetter.Apply(ScreenMembers.GetGridControl1(Me), PrimaryResource.GetConstant(1356456) <> 0)
            ' The new-item row position is set on the view's OptionsView. The constant is cast to
            ' NewItemRowPosition without checking.
            GridOptions.SetNewItemRowPosition(GridOptions.GetOptionsView(ScreenMembers.GetGridView1(Me)), CType(PrimaryResource.GetConstant(1356460), NewItemRowPosition))
        Else
            GridOptions.SetEditable(GridOptions.GetOptionsBehavior(ScreenMembers.GetGridView1(Me)), PrimaryResource.GetConstant(1356464) <> 0)
            GridFlagSetter.Apply(ScreenMembers.GetGridControl1(Me), PrimaryResource.GetConstant(1356468) <> 0)
            GridOptions.SetNewItemRowPosition(GridOptions.GetOptionsView(ScreenMembers.GetGridView1(Me)), CType(PrimaryResource.GetConstant(1356472), NewItemRowPosition))
        End If
    End Sub

    ''' <summary>
    ''' The key is always passed on to the base class, so the form's normal key handling still runs
    ''' after help opens.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' keyData includes modifier bits, so a press with Ctrl, Shift or Alt held equals the
        ' constant only when the constant includes those same bits.
        If keyData = PrimaryResource.GetConstant(1356664) Then
            ' Help opens only while the bars are visible, so in a form built with hidden bars the
            ' key does nothing extra.
            If GetBarsVisible() Then
                ' Help opens before the key reaches the base class. Any base handling of the same
                ' key runs afterwards.
                ScreenHelp.OpenHelp(Me)
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region


    ''' <summary>
    ''' Attached by AddHandler in the constructor. Setting e.Cancel to True here would keep the form
    ''' open.
    ''' </summary>
    Private Sub AdministrationForm2_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Each ItemClick handler below is subscribed once in the constructor. The clicked bar item is
    ''' available as e.Item.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed through FormEvents.AttachItemDoubleClick, so this runs on a double click of
    ''' BarEditItem4. A single click goes to BarEditItem4_ItemClick.
    ''' </summary>
    Private Sub BarEditItem4_ItemAction(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed directly with AddHandler to the plain ItemClick of the same item that
    ''' BarEditItem4_ItemAction handles for double clicks.
    ''' </summary>
    Private Sub BarEditItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed directly with AddHandler, unlike the other two GridView1 events, which are wired
    ''' through FormEvents.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem29_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem30_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem31_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Reached through the repository item, so sender is the editor whose button was pressed and
    ''' e.Button is the pressed button.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem34_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem35_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem36_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem37_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem38_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem39_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed like the numbered buttons, with a single AddHandler in the constructor.
    ''' </summary>
    Private Sub SelectAllBtn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem40_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem41_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem42_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem43_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem44_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem45_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem50_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem51_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem52_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem53_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem54_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem55_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem56_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem57_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem58_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem59_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem60_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed once in the constructor, like the other bar buttons.
    ''' </summary>
    Private Sub RecargarDataBtn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem61_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem62_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem63_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem64_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem65_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem66_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem67_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem68_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem69_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem70_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem71_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem72_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem33_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Called only from the constructor and only when Simplificado is False. It runs after
    ''' InitializeComponent, so the designer controls already exist, but before any event handler is
    ''' attached.
    ''' </summary>
    Private Sub CargarForma()
    End Sub

    ''' <summary>
    ''' Subscribed through FormEvents.AttachLoad. Load is raised before the form is first shown, so
    ''' it runs before AdministrationForm2_FormReady.
    ''' </summary>
    Private Sub AdministrationForm2_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed through FormEvents.AttachShown. Windows Forms raises Shown only the first time
    ''' the form is displayed, so this runs once per instance.
    ''' </summary>
    Private Sub AdministrationForm2_FormReady(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' This is the same BarEditItem4 whose value GetOptionValue, GetDisplayText and GetOptionText
    ''' parse. Because those methods parse on every call, they reflect the new value without any
    ''' work here.
    ''' </summary>
    Private Sub BarEditItem4_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed through FormEvents.AttachColumnFilterChanged, so it runs when a column filter on
    ''' GridView1 changes.
    ''' </summary>
    Private Sub GridView1_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed through FormEvents.AttachDataSourceChanged, so it runs when GridView1's data
    ''' source is replaced.
    ''' </summary>
    Private Sub GridView1_Updated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed through FormEvents.AttachSelectedPageChanged on RibbonControl1, so it runs when
    ''' the selected ribbon page changes.
    ''' </summary>
    Private Sub RibbonControl1_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Subscribed at repository level, so a change in any editor that uses RepositorySeleccionado
    ''' reaches this handler.
    ''' </summary>
    Private Sub RepositorySeleccionado_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
