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
        ' Each AddHandler below attaches to a different component's event, so the order of these
        ' calls has no effect on behaviour. Load is raised before the form is first shown, so the
        ' background read starts only once the form is about to appear.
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
        ' Events of a repository item fire for every in-place grid editor created from it, so this
        ' handler serves each cell that uses RepositoryItemButtonEdit1.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        ' This editor shares RepositoryItemButtonEdit1's handler, so any change there affects both
        ' editors.
        AddHandler RepositoryItemButtonEdit2.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        ' Unlike RepositoryItemButtonEdit2, this editor has its own handler, so changes to
        ' RepositoryItemButtonEdit1's handler do not reach it.
        AddHandler RepositoryItemButtonEdit3.ButtonClick, AddressOf RepositoryItemButtonEdit3_ButtonClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        ' BarButtonItem24 is wired before BarButtonItem23, and that is harmless because each call
        ' hooks a separate item's event.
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

    ''' <summary>
    ''' The backing field is written only through the CurrentRow setter here, so CurrentRow returns
    ''' whatever row was last assigned, or Nothing.
    ''' </summary>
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

    ''' <summary>
    ''' The auto-property initializer is evaluated once per form instance, before the constructor
    ''' body runs InitializeComponent. A later assignment just replaces the value with no other
    ''' effect.
    ''' </summary>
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
            ' Both branches call SetVisible on the same panel, and only the constant passed
            ' differs. So what True or False does on screen is decided by those two constants, not
            ' by value itself.
            If value Then
                VisibilitySetter.SetVisible(ScreenMembers.GetPanelControl1(Me), PrimaryResource.GetConstant(1434244) <> 0)
            Else
                VisibilitySetter.SetVisible(ScreenMembers.GetPanelControl1(Me), PrimaryResource.GetConstant(1434248) <> 0)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This field has no initializer, so Caption returns Nothing until it is first assigned, even
    ''' if the form's Text already holds a value.
    ''' </summary>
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
            ' The field is stored before the push, so anything that reads Caption during SetText
            ' already sees the new value.
            Captions.SetText(Me, value)
        End Set
    End Property

    ''' <summary>
    ''' This starts as an empty string, so reads never see Nothing unless Nothing is assigned.
    ''' </summary>
    Private _statusText As String = ""
    ''' <summary>
    ''' Reads return the stored string, not the label's current text, so text written straight to
    ''' the label is not seen through this property.
    ''' </summary>
    Public Property StatusText As String
        Get
            Return _statusText
        End Get
        Set(value As String)
            _statusText = value
            Captions.SetText(ScreenMembers.GetLabelControl1(Me), value)
        End Set
    End Property

    ''' <summary>
    ''' The caption built in the setter is not shown for this starting value; it only appears after
    ''' the first assignment to MaxRows.
    ''' </summary>
    Private _maxRows As Integer = PrimaryResource.GetConstant(1435780)
    ''' <summary>
    ''' The setter builds the status caption from a resource string and the new number. There is no
    ''' range check, so zero or negative values are stored as given.
    ''' </summary>
    Public Property MaxRows As Integer
        Get
            Return _maxRows
        End Get
        Set(value As Integer)
            _maxRows = value
            Captions.SetCaption(ScreenMembers.GetStatus(Me), TextJoin.Concat(SecondaryResource.GetString2(209691), value))
        End Set
    End Property

    Public Property _ValorBuscar As String = ""
    ''' <summary>
    ''' Comparing the integer constant with zero turns it into a Boolean: any nonzero value gives
    ''' True, and zero gives False.
    ''' </summary>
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

    ''' <summary>
    ''' This has no initializer, so it stays Nothing until something outside this constructor
    ''' assigns it.
    ''' </summary>
    Public Property LookupsDinamicos As GridBindingHolder

    ''' <summary>
    ''' Only one key is checked here, and the help call depends on FiltersVisible. Every key,
    ''' including that one, still goes to RouteKey, whose result decides whether the key is handled.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            ' keyData carries modifier flags as well as the key code. This case therefore matches
            ' only when the combined value equals the constant exactly, and the same key pressed
            ' with Shift or Ctrl falls through.
            Case CType(PrimaryResource.GetConstant(1434296), Keys)
                If FiltersVisible Then
                    ScreenHelp.OpenHelp(Me)
                End If
        End Select
        ' In WinForms, returning True from ProcessDialogKey marks the key as handled and stops
        ' further processing. Returning False lets the key continue to the focused control.
        Return BaseMethodCaller.RouteKey(Me, keyData)
    End Function

    ''' <summary>
    ''' This has no initializer, so it is Nothing until assigned.
    ''' </summary>
    Public Property Localizer As FormLocalizer

    Private Sub ProductsForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub ProductsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync throws InvalidOperationException if the worker is still busy. The read is
        ' started from the UI thread here, and that is what brings the completion handler back
        ' onto the UI thread.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        e.Result = LeerTablas("Productos", "Catalogos1", "TiposProductos")
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' An exception thrown in DoWork does not escape the worker; it is stored in e.Error.
        ' Reading e.Result in that case would rethrow it, so the method exits before the merge.
        If e.Error IsNot Nothing Then
            ' This writes Me.Text directly rather than going through Caption, so _caption keeps
            ' its previous value while the form shows the error message.
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite the current values of matching rows
        ' in SYSAVIA, matched by primary key. MissingSchemaAction.Ignore drops incoming tables and
        ' columns that SYSAVIA's schema lacks instead of adding them.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TextEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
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

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit3_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem29_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem30_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem31_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ButtonEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub ButtonEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ButtonEdit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem33_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem34_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem35_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem36_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem37_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem38_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem39_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem40_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
