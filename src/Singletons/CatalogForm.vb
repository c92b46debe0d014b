Namespace Singletons
''' <summary>
''' Ribbon form for one catalogue; event handlers are attached in the constructor, not through
''' Handles clauses.
''' </summary>
Public NotInheritable Class CatalogForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Property DSToMerge As DataSet

    ''' <summary>
    ''' The initializer sets only the backing field, so ButtonEdit1 and TipoLabel keep their
    ''' designer text until the PageIndex setter runs for the first time.
    ''' </summary>
    Private _pageIndex As Integer = PrimaryResource.GetConstant(1426224)
    ''' <summary>
    ''' Stays Nothing until Title is assigned, so reading Title earlier returns Nothing and not the
    ''' window caption.
    ''' </summary>
    Private _title As String
    ''' <summary>
    ''' Holds the last value given to FilterText; the search box text is not read back into it.
    ''' </summary>
    Private _filterText As String
    Public Property CurrentRow As DataRow
    ''' <summary>
    ''' This initializer sets only the field, so it does not run the IsMaximized setter and leaves
    ''' the ribbon and window state alone.
    ''' </summary>
    Private _isMaximized As Boolean = PrimaryResource.GetConstant(1426228) <> 0

    Public Property _IDMenu As Integer = PrimaryResource.GetConstant(1426232)
    Public Property _QueryID As Integer = PrimaryResource.GetConstant(1426236)
    ''' <summary>
    ''' This and _SQLWhere start as empty strings rather than Nothing, so string operations on them
    ''' work before any caller assigns them.
    ''' </summary>
    Public Property _IDCat As String = ""
    Public Property _SQLWhere As String = ""

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so FormContext receives this form while
    ''' its controls are still Nothing.
    ''' </summary>
    Private clsRiDatos As FormContext = New FormContext(Me)
    ''' <summary>
    ''' Created eagerly, so it is a usable empty DataSet until a caller replaces it through the
    ''' public setter.
    ''' </summary>
    Public Property dsSubCatalogos As DataSet = New DataSet
    Private sthData As System.Collections.Hashtable = New Hashtable()

    ''' <summary>
    ''' Because the events are wired with AddHandler and not Handles, deleting one of these lines
    ''' silently disconnects that handler and the class still compiles; each new form attaches
    ''' handlers only to its own controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' The handlers are added only after InitializeComponent, because the controls do not exist
        ' until it has run.
        AddHandler Me.Load, AddressOf CatalogForm_Load
        AddHandler Me.FormClosing, AddressOf CatalogForm_FormClosing
        AddHandler Me.Shown, AddressOf CatalogForm_Shown
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler ButtonEdit1.KeyDown, AddressOf ButtonEdit1_KeyDown
        AddHandler ButtonEdit1.EditValueChanged, AddressOf ButtonEdit1_EditValueChanged
        AddHandler ButtonEdit1.ButtonClick, AddressOf ButtonEdit1_ButtonClick
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        ' DoWork and RunWorkerCompleted must both be attached before Load fires, because the Load
        ' handler starts the worker straight away.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
    End Sub

    ''' <summary>
    ''' The getter returns the stored number, not whatever ButtonEdit1 currently shows.
    ''' </summary>
    Public Property PageIndex As Integer
        Get
            Return _pageIndex
        End Get
        Set(value As Integer)
            ' The field is stored before the controls are updated, so a handler reacting to the
            ' text change reads the new PageIndex.
            _pageIndex = value
            ' Both PageIndex and FilterText write ButtonEdit1.Text, so whichever is set last
            ' decides what the search box shows.
            ButtonEdit1.Text = String.Format(SecondaryResource.GetString2(3583890), value)
            ' The same value is passed as the single format argument to a second resource string,
            ' so the search box and TipoLabel show the page number in two different layouts.
            TipoLabel.Caption = String.Format(SecondaryResource.GetString2(3583911), value)
        End Set
    End Property

    Public Property Title As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
            ' The window caption and the ribbon title label are kept in step with each other.
            Me.Text = value
            TituloLabel.Caption = value
        End Set
    End Property

    Public Property FilterText As String
        Get
            ' Returns the stored value, which can differ from the search box once PageIndex has
            ' overwritten ButtonEdit1.Text or the user has typed.
            Return _filterText
        End Get
        Set(value As String)
            _filterText = value
            ' The value goes into the box unformatted, unlike PageIndex, which passes its value
            ' through a format string.
            ButtonEdit1.Text = value
        End Set
    End Property

    Public Property IsMaximized As Boolean
        Get
            ' Reports the last value assigned or the initial constant, not the form's actual
            ' WindowState.
            Return _isMaximized
        End Get
        Set(value As Boolean)
            ' Only the False branch sets WindowState; the True branch changes just the ribbon's
            ' visibility.
            _isMaximized = value
            If value Then
                ' Both branches take the ribbon visibility from resource constants, so what each
                ' state shows is decided there and not by this property.
                RibbonControl.Visible = PrimaryResource.GetConstant(1425324) <> 0
            Else
                RibbonControl.Visible = PrimaryResource.GetConstant(1425328) <> 0
                Me.WindowState = CType(PrimaryResource.GetConstant(1425332), FormWindowState)
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no explicit values, VB numbers these Compact = 0, Standard = 1 and Expanded = 2.
    ''' </summary>
    Public Enum ViewMode
        Compact
        Standard
        Expanded
    End Enum

    ''' <summary>
    ''' Load fires once for each form, so the worker is started once; a second RunWorkerAsync while
    ''' it is still busy would throw InvalidOperationException.
    ''' </summary>
    Private Sub CatalogForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub CatalogForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub CatalogForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ButtonEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub ButtonEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        e.Result = LeerTablas("Catalogos1")
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this on the thread that started it, here the UI thread, so touching
    ''' the form and SYSAVIA is allowed here.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Error must be checked before Result is read, since reading Result after DoWork threw
        ' raises an exception instead of returning Nothing.
        If e.Error IsNot Nothing Then
            ' Writing Me.Text directly, not Title, leaves _title and TituloLabel unchanged, so the
            ' error appears only in the window caption.
            Me.Text = e.Error.Message
            ' Leaving here skips the merge, so SYSAVIA keeps whatever rows it already held.
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite current values of rows that have the
        ' same primary key; MissingSchemaAction.Ignore drops any table or column SYSAVIA does not
        ' already define, so a new column in the source is not added here.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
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

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
