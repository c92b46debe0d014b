' Holds a current DataRow, an editing flag and a status text, each behind a get/set pair; setting
' the flag or the text also pushes it to the screen. The constructor attaches the event handlers.
' On Load a background worker reads the "Almacenes" and "Sucursales" tables off the UI thread, and
' its completion either merges them into SYSAVIA or puts the error message in the title bar.
Namespace Singletons
Public NotInheritable Class WarehouseLocationForm

    ''' <summary>
    ''' Holds only a reference to the row the caller passes, so edits made through it reach the
    ''' table that owns that row.
    ''' </summary>
    Private _dataRow As DataRow

    Public Function GetCurrentRow() As DataRow
        Return _dataRow
    End Function

    Public Sub SetCurrentRow(ByVal Value As DataRow)
        _dataRow = Value
    End Sub

    ''' <summary>
    ''' Starts as true only when PrimaryResource.GetConstant(243320) is nonzero.
    ''' </summary>
    Private _MDI As Boolean = PrimaryResource.GetConstant(243320) <> 0

    Public Function GetIsEditing() As Boolean
        Return _MDI
    End Function

    ''' <summary>
    ''' The flag is stored first, then one of two constants sets the visibility of what
    ''' FormAccess.DesbloquearForms returns for this form. Nothing compares against the old value,
    ''' so passing the same value again applies the visibility again.
    ''' </summary>
    Public Sub SetIsEditing(ByVal Value As Boolean)
        _MDI = Value
        If Value Then
            VisibilitySetter.SetVisible(FormAccess.DesbloquearForms(Me), PrimaryResource.GetConstant(243076) <> 0)
        Else
            VisibilitySetter.SetVisible(FormAccess.DesbloquearForms(Me), PrimaryResource.GetConstant(243080) <> 0)
        End If
    End Sub

    Private _parent As String = ""

    Public Function GetStatusMessage() As String
        Return _parent
    End Function

    ''' <summary>
    ''' The text is kept in _parent, which starts as "", and is also written to what
    ''' ScreenMembers.GetDockPanel1 returns, so GetStatusMessage matches what is shown.
    ''' </summary>
    Public Sub SetStatusMessage(ByVal Value As String)
        _parent = Value
        Captions.SetText(ScreenMembers.GetDockPanel1(Me), Value)
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent because the controls only exist once it
        ' has run.
        AddHandler Me.FormClosing, AddressOf WarehouseLocationForm_FormClosing
        AddHandler Me.Load, AddressOf WarehouseLocationForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        ' The five filter editors share one handler, so the sender is the only way to tell which
        ' one changed.
        AddHandler ColumnaEdit.EditValueChanged, AddressOf Filtro_EditValueChanged
        AddHandler NivelEdit.EditValueChanged, AddressOf Filtro_EditValueChanged
        AddHandler PasilloEdit.EditValueChanged, AddressOf Filtro_EditValueChanged
        AddHandler NumSucEdit.EditValueChanged, AddressOf Filtro_EditValueChanged
        AddHandler SeccionEdit.EditValueChanged, AddressOf Filtro_EditValueChanged
    End Sub


    Private Sub WarehouseLocationForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub WarehouseLocationForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Load normally fires once, so the worker is started once and is not busy here.
        BackgroundWorker1.RunWorkerAsync()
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

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        e.Result = LeerTablas("Almacenes", "Sucursales")
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' This runs back on the UI thread, so the title and SYSAVIA are changed here rather than
        ' in DoWork. Reading e.Result when e.Error is set would rethrow, so the method exits
        ' before reaching Merge.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming values overwrite rows in SYSAVIA that match on key.
        ' MissingSchemaAction.Ignore drops any table or column that SYSAVIA lacks.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Filtro_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
