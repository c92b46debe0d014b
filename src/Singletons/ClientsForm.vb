Namespace Singletons
Partial Public NotInheritable Class ClientsForm
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so callers can use string methods on it
    ''' without a null check.
    ''' </summary>
    Public Property XMLFileBase As String = ""
    ''' <summary>
    ''' Holds a whole DataRow despite its name. It is the row exposed through CurrentDataRow, and it
    ''' is read and written only through that property.
    ''' </summary>
    Dim _ID As DataRow
    ''' <summary>
    ''' Backing store for EditMode. ProcessDialogKey reads it and xMODO flips it, both through the
    ''' property rather than this field.
    ''' </summary>
    Dim _Modo As Boolean = False
    ''' <summary>
    ''' Public despite the leading underscore. GridView1_DoubleClick copies its value onto each
    ''' CustomerForm it opens, so the capture screen gets the same value as this list.
    ''' </summary>
    Public Property _TipoTercero As Integer = 0
    Dim _XMLFileDetalle As String = ""
    ''' <summary>
    ''' Field initializers run before the constructor body, so FormContext receives this form before
    ''' InitializeComponent has created any controls.
    ''' </summary>
    Private rc As FormContext = New FormContext(Me)
    ''' <summary>
    ''' Defaults to 0. GridView1_DoubleClick does not pass this value on: it always sets the opened
    ''' CustomerForm's TipoMovimiento to 0, whatever this property holds.
    ''' </summary>
    Public Property TipoMovimiento As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the WithEvents controls
        ' are Nothing until then. Each AddHandler adds another subscription, so attaching the same
        ' handler again elsewhere would make it fire twice.
        AddHandler Me.Load, AddressOf ClientsForm_Load
        AddHandler Me.FormClosing, AddressOf ClientsForm_FormClosing
        AddHandler TextEdit1.EditValueChanged, AddressOf TextEdit1_EditValueChanged
        AddHandler TextEdit1.ButtonClick, AddressOf TextEdit1_ButtonClick
        AddHandler TextEdit1.KeyDown, AddressOf TextEdit1_KeyDown
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        ' Load starts BackgroundWorker1, and the constructor finishes before Load is raised. So
        ' DoWork and RunWorkerCompleted are always subscribed before the worker first runs.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        ' The double-click is taken from the grid's view, not from GridControl1, because the view
        ' knows which data row is focused.
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler LabelControl6.Click, AddressOf LabelControl6_Click
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
    End Sub

    ''' <summary>
    ''' Backed by _ID, which stays Nothing until a caller assigns a row. Readers must allow for
    ''' that.
    ''' </summary>
    Public Property CurrentDataRow As DataRow
        Get
            Return _ID
        End Get
        Set(ByVal value As DataRow)
            _ID = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. While True, Escape in ProcessDialogKey calls xMODO.
    ''' </summary>
    Public Property EditMode As Boolean
        Get
            Return _Modo
        End Get
        Set(ByVal value As Boolean)
            _Modo = value
        End Set
    End Property

    ''' <summary>
    ''' Escape runs xMODO only while EditMode is True. The key is still passed to the base handler
    ''' afterwards, so the form's normal Escape handling runs too.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            ' keyData carries modifier flags. Shift+Escape or Ctrl+Escape therefore does not equal
            ' Keys.Escape and never reaches xMODO.
            Case Keys.Escape : If EditMode Then xMODO()
        End Select
        ' Returning the base result, instead of True, means Escape is not marked as handled here.
        ' A CancelButton or other form-level Escape handling still runs after the mode change.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Switches the screen's mode; Escape uses it to leave edit mode.
    ''' </summary>
    Private Sub xMODO()
        ' Because ProcessDialogKey calls this only while EditMode is True, the flip always goes
        ' from True to False there. Any other caller that invoked it while EditMode was False
        ' would turn edit mode on instead.
        EditMode = Not EditMode
    End Sub

    Private Sub ClientsForm_Load(sender As Object, e As EventArgs)
        ' The query runs off the UI thread, so the form can paint while it loads. RunWorkerAsync
        ' throws if the worker is already busy, and Load is raised only once per form instance, so
        ' it is started once here.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub ClientsForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the partners are read into a table of their own, and the bound
        ' SYSAVIA takes them in RunWorkerCompleted.
        Dim Clientes As New DataTable("Clientes")
        ' The Using blocks close and dispose the connection even when Fill throws. The exception
        ' then reaches RunWorkerCompleted as e.Error instead of crashing the worker thread.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM Clientes", Conexion)
                ' Fill opens the closed connection itself and closes it again afterwards. The
                ' table's columns come from the query, so it holds every column of Clientes.
                Adaptador.Fill(Clientes)
            End Using
        End Using
        ' Only a completed, non-failing run gets here. RunWorkerCompleted receives this table as
        ' e.Result on the UI thread, where touching bound data is allowed.
        e.Result = Clientes
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Error must be checked first, because reading e.Result on a failed run throws instead of
        ' returning Nothing.
        If e.Error IsNot Nothing Then
            ' The failure text replaces the window title, and SYSAVIA.Clientes is left exactly as
            ' it was.
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' Rows are matched on the target table's primary key. With preserveChanges False, incoming
        ' values overwrite matched rows, and unmatched rows are added. MissingSchemaAction.Ignore
        ' drops any columns the target lacks, rather than adding them to the bound schema.
        SYSAVIA.Clientes.Merge(CType(e.Result, DataTable), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridControl1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
        ' The focused partner opens in the capture screen for editing (TipoMovimiento 0).
        Dim Fila As DataRow = GridView1.GetFocusedDataRow()
        ' GetFocusedDataRow returns Nothing when no data row has focus, for example in an empty
        ' grid. Without this check, the IDCliente lookup below would fail.
        If Fila Is Nothing Then Exit Sub
        ' CInt throws if IDCliente holds DBNull or a non-numeric value. MdiParent is copied so the
        ' new window opens in the same MDI container as this list; it is Nothing when this form is
        ' not an MDI child.
        Dim Captura As New CustomerForm With {.IDCliente = CInt(Fila("IDCliente")), .TipoMovimiento = 0, ._TipoTercero = _TipoTercero, .MdiParent = Me.MdiParent}
        ' Show is modeless, so the grid stays usable. Each double-click creates a new
        ' CustomerForm, so double-clicking the same row twice opens two separate windows for it.
        Captura.Show()
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub LabelControl6_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Like each bar-button handler above, it is attached once in the constructor. It receives the
    ''' clicked item as e.Item.
    ''' </summary>
    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
