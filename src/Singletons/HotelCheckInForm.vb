Imports Singletons.UTILERIAS
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports PMSCOMMON

Namespace Singletons
Public Class HotelCheckInForm

    ''' <summary>
    ''' Backing field for IDCheckIn, starting at 0 until a caller assigns it.
    ''' </summary>
    Dim _IDCheckIn As Integer = 0
    ''' <summary>
    ''' Backing field for IsReserva despite its name. It is False until a caller sets the property.
    ''' </summary>
    Dim _Accion As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to come first because it creates the controls and the CargaAsync
    ''' worker. AddHandler on any of them before that call would meet Nothing and throw a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The Load handler is attached here, before the form can be shown. Attaching it after Show
        ' would let Load fire with no handler, and the background load would never start.
        AddHandler Me.FormClosing, AddressOf HotelCheckInForm_FormClosing
        AddHandler Me.Load, AddressOf HotelCheckInForm_Load
        AddHandler FechaCheckInDateEdit.EditValueChanged, AddressOf FechaCheckInDateEdit_EditValueChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler IDPlanLookUpEdit.EditValueChanged, AddressOf IDPlanLookUpEdit_EditValueChanged
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        ' DoWork runs on a pool thread, so it must not touch controls. ProgressChanged and
        ' RunWorkerCompleted are raised on the thread that started the worker, normally the UI
        ' thread.
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.ProgressChanged, AddressOf CargaAsync_ProgressChanged
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
        ' Two grid views and their events are wired here. Per-row actions go through GridView1
        ' focus and double-click, and deletion goes through GridView2.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        ' GridView2_RowDeleting takes a plain EventArgs, which is wider than the grid's own event
        ' arguments. VB relaxed delegate conversion lets AddressOf bind it anyway, but the handler
        ' then sees only the members of EventArgs.
        AddHandler GridView2.RowDeleting, AddressOf GridView2_RowDeleting
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        ' The agency lookup gets three hooks: its editor button, each value change, and losing
        ' focus. Leave fires after EditValueChanged when the user tabs away, so code in the two
        ' handlers should not assume the opposite order.
        AddHandler IDAgenciaLookUpEdit.ButtonClick, AddressOf IDAgenciaLookUpEdit_ButtonClick
        AddHandler IDAgenciaLookUpEdit.EditValueChanged, AddressOf IDAgenciaLookUpEdit_EditValueChanged
        AddHandler IDAgenciaLookUpEdit.Leave, AddressOf IDAgenciaLookUpEdit_Leave
        ' From here on, each toolbar button's ItemClick goes to the handler carrying the same
        ' number. The numbers do not run in sequence: 4 and 18 are wired further down.
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
        AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
        AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
    End Sub

    ''' <summary>
    ''' No modifier is given, so this property is Public.
    ''' </summary>
    Property IDCheckIn() As Integer
        Get
            Return _IDCheckIn
        End Get
        Set(value As Integer)
            _IDCheckIn = value
        End Set
    End Property
    Public Property IsReserva As Boolean
        Set(value As Boolean)
            _Accion = value
        End Set
        Get
            Return _Accion
        End Get
    End Property
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so readers get "" until a caller sets
    ''' FormatoPrint.
    ''' </summary>
    Dim _FormatoPrint As String = ""
    Public Property FormatoPrint As String
        Set(value As String)
            _FormatoPrint = value
        End Set
        Get
            Return _FormatoPrint
        End Get
    End Property

    ''' <summary>
    ''' Overriding ProcessDialogKey lets F4 be caught at form level, whichever child control has
    ''' focus. keyData includes modifier bits, so Shift+F4 or Ctrl+F4 does not equal Keys.F4 and
    ''' skips this case.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.F4
                TodoF4(Me)
        End Select
        ' The base call runs even after F4 was handled. The key still gets normal dialog
        ' processing, and the base result decides whether it counts as consumed.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub HotelCheckInForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' The form appears at once and its bound controls stay empty until the worker finishes and the
    ''' merge runs. RunWorkerAsync throws InvalidOperationException if the worker is already busy.
    ''' Starting it from anywhere else as well as Load needs an IsBusy check.
    ''' </summary>
    Private Sub HotelCheckInForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargaAsync.RunWorkerAsync()
    End Sub

    Private Sub FechaCheckInDateEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub IDPlanLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.Result is how the loaded DataSet reaches RunWorkerCompleted. If LeerTablas throws,
    ''' BackgroundWorker catches the exception and hands it over as e.Error instead of crashing the
    ''' pool thread.
    ''' </summary>
    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and DS_HOTEL takes them in RunWorkerCompleted.
        e.Result = LeerTablas("HOT_CheckInInfo", "HOT_CheckInInfo_Rooms", "HOT_CheckInInfo_Rooms_Detalle", "HOT_Planes", "Catalogos1", "HOT_Agencias")
    End Sub

    Private Sub CargaAsync_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub CargaAsync_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The error test has to come before any use of e.Result. When e.Error is set, reading
        ' Result throws a TargetInvocationException instead of returning Nothing.
        If e.Error IsNot Nothing Then
            ' On failure, the exception message goes to the title bar and nothing is merged.
            ' DS_HOTEL keeps whatever rows it already held.
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' preserveChanges False means an incoming row overwrites the current values of a row in
        ' DS_HOTEL with the same primary key. A local edit made on that row before the load
        ' finished is replaced by the loaded values. MissingSchemaAction.Ignore drops any loaded
        ' table or column that DS_HOTEL's schema does not already define, so the schema is never
        ' extended here.
        DS_HOTEL.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_RowDeleting(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub IDAgenciaLookUpEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub IDAgenciaLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub IDAgenciaLookUpEdit_Leave(ByVal sender As Object, ByVal e As EventArgs)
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

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem30_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem31_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem33_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem34_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem35_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem36_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem37_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
