Namespace Singletons
''' <summary>
''' A Windows Forms form that sets up its per-instance state as fields initialize, then in the
''' constructor runs the designer setup and attaches each handler it defines with AddHandler. Each
''' private handler below answers one control event, except EventosForm, which takes the form's
''' Load, FormClosing and FormClosed alike. The CargaDS background worker splits its work three
''' ways: CargaDS_DoWork off the UI thread, then CargaDS_ProgressChanged and
''' CargaDS_RunWorkerCompleted back on the thread that started it when that thread has a UI
''' synchronization context. Data moves between those three only through e.Result and the progress
''' arguments. The legacy-mode flag and the TabbedDocumentForm are fixed per instance before the
''' constructor body starts.
''' </summary>
Public NotInheritable Class DocumentsForm2

    ''' <summary>
    ''' Read once per instance, while fields initialize ahead of the constructor body, so later
    ''' changes to the constant do not reach an open form. Any nonzero value turns the mode on.
    ''' </summary>
    Friend _legacyModeEnabled As Boolean = PrimaryResource.GetConstant(1460004) <> 0

    ''' <summary>
    ''' A new instance is created for every form, before InitializeComponent runs.
    ''' </summary>
    Dim bkDocs As New TabbedDocumentForm
    ''' <summary>
    ''' Stays Nothing until code assigns it, so every use must allow for an empty reference.
    ''' </summary>
    Dim _PaymentAuthorizationForm As PaymentAuthorizationForm

    ''' <summary>
    ''' Handlers are attached here, not through Handles clauses. Adding a Handles clause for any of
    ''' these events would make its handler run twice.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' This must follow InitializeComponent, because the controls are still Nothing before it
        ' and AddHandler would throw. EventosForm serves Load, FormClosed and FormClosing alike.
        AddHandler Me.Load, AddressOf EventosForm
        ' FormClosed arrives with FormClosedEventArgs, whose CloseReason tells a user close from
        ' an application shutdown; by this point the close can no longer be stopped.
        AddHandler Me.FormClosed, AddressOf EventosForm
        ' FormClosing fires before FormClosed; if its handler sets Cancel on the
        ' FormClosingEventArgs, the form stays open and FormClosed does not fire at all.
        AddHandler Me.FormClosing, AddressOf EventosForm
        ' Load handlers run in the order attached, so EventosForm always runs before
        ' CargaFormulario_Load.
        AddHandler Me.Load, AddressOf CargaFormulario_Load

        ' KeyDown comes from GridControl1 itself, so keys typed into other controls on the form
        ' never reach GridControl1_KeyDown.
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        ' Each bar item gets its own handler; because the click arguments name the clicked item,
        ' items could share one handler, but that handler would then need to branch on e.Item.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' DoWork runs on a pool thread and must not touch controls directly.
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        ' Raised only when the worker has WorkerReportsProgress set.
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        ' Raised once per run, even when DoWork throws; the exception then arrives in the
        ' completion arguments.
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf XtraTabControl1_SelectedPageChanged
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        ' GridView2 and GridView1 share no handler, and the plain EventArgs of DoubleClick carry
        ' no row, so each handler must find its row from its own view.
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        ' Fires for changes made by code as well as by the user.
        AddHandler BarEditItem2.EditValueChanged, AddressOf BarEditItem2_EditValueChanged
        ' Attached to the repository item, so it applies to every editor built from it.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler ButtonEdit1.ButtonClick, AddressOf ButtonEdit1_ButtonClick
        AddHandler SimpleButton4.Click, AddressOf SimpleButton4_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler RibbonGalleryBarItem1.GalleryItemClick, AddressOf RibbonGalleryBarItem1_GalleryItemClick
        AddHandler SimpleButton5.Click, AddressOf SimpleButton5_Click
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
        AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
        AddHandler BarButtonItem38.ItemClick, AddressOf BarButtonItem38_ItemClick
        AddHandler BarButtonItem39.ItemClick, AddressOf BarButtonItem39_ItemClick
        AddHandler BarButtonItem40.ItemClick, AddressOf BarButtonItem40_ItemClick
        AddHandler BarButtonItem41.ItemClick, AddressOf BarButtonItem41_ItemClick
        AddHandler BarButtonItem42.ItemClick, AddressOf BarButtonItem42_ItemClick
        AddHandler BarButtonItem43.ItemClick, AddressOf BarButtonItem43_ItemClick
        AddHandler BarButtonItem44.ItemClick, AddressOf BarButtonItem44_ItemClick
        AddHandler BarButtonItem45.ItemClick, AddressOf BarButtonItem45_ItemClick
        AddHandler BarButtonItem46.ItemClick, AddressOf BarButtonItem46_ItemClick
        AddHandler BarButtonItem47.ItemClick, AddressOf BarButtonItem47_ItemClick
        AddHandler BarButtonItem48.ItemClick, AddressOf BarButtonItem48_ItemClick
        AddHandler BarButtonItem50.ItemClick, AddressOf BarButtonItem50_ItemClick
        AddHandler BarButtonItem51.ItemClick, AddressOf BarButtonItem51_ItemClick
        AddHandler BarButtonItem53.ItemClick, AddressOf BarButtonItem53_ItemClick
        AddHandler BarButtonItem54.ItemClick, AddressOf BarButtonItem54_ItemClick
        AddHandler AutorizarEdit.EditValueChanged, AddressOf AutorizarEdit_EditValueChanged
        AddHandler BarButtonItem55.ItemClick, AddressOf BarButtonItem55_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem49.ItemClick, AddressOf BarButtonItem49_ItemClick
        AddHandler BarButtonItem56.ItemClick, AddressOf BarButtonItem56_ItemClick
        AddHandler BarButtonItem57.ItemClick, AddressOf BarButtonItem57_ItemClick
        AddHandler BarButtonItem58.ItemClick, AddressOf BarButtonItem58_ItemClick
        ' Attachment order among different events has no effect on when each fires, so
        ' BarButtonItem20 coming last changes nothing and new wiring can go anywhere in this list.
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
    End Sub

    ''' <summary>
    ''' Serves three form events, so e arrives as plain EventArgs for Load, FormClosingEventArgs for
    ''' FormClosing and FormClosedEventArgs for FormClosed; telling them apart needs a TypeOf check
    ''' on e, since sender is the form in all three.
    ''' </summary>
    Private Sub EventosForm(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Runs on each Load after EventosForm, so whatever EventosForm prepares on Load is already in
    ''' place here; Load itself is raised once, the first time the form is shown.
    ''' </summary>
    Private Sub CargaFormulario_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' e.KeyCode holds the key and e.Modifiers the Ctrl, Shift and Alt state; setting
    ''' e.SuppressKeyPress also keeps the matching KeyPress from being raised.
    ''' </summary>
    Private Sub GridControl1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    ''' <summary>
    ''' e.Item is the clicked item and e.Link the link it was clicked through; one item can sit on
    ''' several bars, and only the link tells which one was used.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Whatever is assigned to e.Result here is handed to CargaDS_RunWorkerCompleted; setting
    ''' e.Cancel after seeing CancellationPending makes the completion report Cancelled instead.
    ''' </summary>
    Private Sub CargaDS_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' e.ProgressPercentage carries the number given to ReportProgress, so ReportProgress(40)
    ''' arrives here as 40; e.UserState carries any object passed alongside it.
    ''' </summary>
    Private Sub CargaDS_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Check e.Error first, then e.Cancelled; reading e.Result when either is set throws instead of
    ''' returning a value.
    ''' </summary>
    Private Sub CargaDS_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    ''' <summary>
    ''' XtraTabControl1 may pass richer arguments than EventArgs; relaxed delegate conversion in
    ''' Visual Basic accepts this signature, but the new and previous pages are then reachable only
    ''' by casting e.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Each handler here is named in an AddressOf in New, so renaming or removing one means editing
    ''' that line too, or the constructor no longer compiles.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' A double-click raises this with no row in its arguments, so the row must come from
    ''' GridView2's own state or a hit test at the pointer position.
    ''' </summary>
    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Because changes made from code raise this too, assigning BarEditItem2's value from inside
    ''' this handler raises it again.
    ''' </summary>
    Private Sub BarEditItem2_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Attached to the repository item, so sender is the editor built from it that was clicked, not
    ''' RepositoryItemButtonEdit1; which button was pressed is reachable only by casting e.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the repository handler above, this one is attached only to the stand-alone
    ''' ButtonEdit1, so sender is always that editor; the pressed button is again reachable only by
    ''' casting e.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Click handlers get plain EventArgs with no mouse position, so code here cannot rely on where
    ''' the pointer was.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Typed with plain EventArgs, so the clicked gallery item is reachable only by casting e to
    ''' the arguments the gallery actually raises.
    ''' </summary>
    Private Sub RibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem38_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Like every ItemClick handler here, it runs on the UI thread, so long work here freezes the
    ''' form; CargaDS is the path this form has for work off that thread.
    ''' </summary>
    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem47_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem48_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem50_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem53_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem54_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The plain EventArgs hold neither the old nor the new value, so the current value must be
    ''' read from AutorizarEdit after the change.
    ''' </summary>
    Private Sub AutorizarEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem55_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem49_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem56_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem57_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem58_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Declared last, matching its place at the end of the wiring in New; its AddressOf line must
    ''' move with it if it is renamed or removed.
    ''' </summary>
    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
