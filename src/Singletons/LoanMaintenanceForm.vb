Namespace Singletons
Partial Public NotInheritable Class LoanMaintenanceForm

    ''' <summary>
    ''' Assigned once for each new form, from SecondaryResource.GetString2 with a fixed key, before
    ''' the constructor body runs.
    ''' </summary>
    Private _textValue As String = SecondaryResource.GetString2(3178886)

    ''' <summary>
    ''' This initializer sets only the stored value. It does not run the IsEditable setter, so the
    ''' flag the setter applies is not applied at construction.
    ''' </summary>
    Private _isEditable As Boolean = PrimaryResource.GetConstant(1248176) <> 0

    ''' <summary>
    ''' Every event is wired here with AddHandler, so each handler runs once per event; adding a
    ''' Handles clause for the same event would make it run twice. Each handler's signature must
    ''' match its event's delegate.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the designer fields are
        ' Nothing before it runs.
        AddHandler Me.FormClosing, AddressOf LoanMaintenanceForm_FormClosing
        ' Data loading starts from this handler.
        AddHandler Me.Load, AddressOf LoanMaintenanceForm_Load
        AddHandler Me.Shown, AddressOf LoanMaintenanceForm_Shown
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler GridControl1.DoubleClick, AddressOf GridControl1_DoubleClick
        AddHandler TextEdit1.EditValueChanged, AddressOf TextEdit1_EditValueChanged
        AddHandler TextEdit1.ButtonClick, AddressOf TextEdit1_ButtonClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler RepositoryItemLookUpEdit1.ButtonClick, AddressOf RepositoryItemLookUpEdit1_ButtonClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler RepositoryItemLookUpEdit3.ButtonClick, AddressOf RepositoryItemLookUpEdit3_ButtonClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        ' The DoWork handler runs on a pool thread. RunWorkerCompleted is raised back on the UI
        ' thread because the worker is started from the Load handler, so the merge may touch bound
        ' data directly.
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' This stays Nothing until a caller assigns it.
    ''' </summary>
    Public Property CurrentRow As DataRow

    ''' <summary>
    ''' The getter returns only the stored field. The setter picks one of two resource constants and
    ''' passes it, as a Boolean, to VisibilitySetter for the ribbon. For example, True passes
    ''' GetConstant(1247260) &lt;&gt; 0 and False passes GetConstant(1247264) &lt;&gt; 0. No check
    ''' is made for an unchanged value, so assigning the same value again calls SetVisible again.
    ''' </summary>
    Public Property IsEditable As Boolean
        Get
            Return _isEditable
        End Get
        Set(value As Boolean)
            ' The value is stored before the flag is applied, so the getter returns the requested
            ' value whichever branch runs.
            _isEditable = value
            If value Then
                VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(1247260) <> 0)
                ' Leaving here keeps the False call below from also running, so each assignment
                ' makes exactly one SetVisible call.
                Return
            End If
            VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(1247264) <> 0)
        End Set
    End Property

    Private Sub LoanMaintenanceForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub LoanMaintenanceForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync throws InvalidOperationException if CargaAsync is still busy. The form
        ' becomes visible without waiting for the query.
        CargaAsync.RunWorkerAsync()
    End Sub

    Private Sub LoanMaintenanceForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit3_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA_RRHH takes them in RunWorkerCompleted.
        Dim Datos As New DataSet()
        ' Fill opens the closed connection and closes it again for each table, and Using disposes
        ' it even when a query throws. Such an exception reaches RunWorkerCompleted as e.Error.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            ' Tables are read in this order, Areas then Sucursales. If Areas fails, Sucursales is
            ' not read and no result is set.
            For Each Tabla In {"Areas", "Sucursales"}
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    ' Each DataTable is named after its source table, so Merge can match it by
                    ' name to the table of the same name in SYSAVIA_RRHH.
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        ' The result is set only when both reads succeed.
        e.Result = Datos
    End Sub

    Private Sub CargaAsync_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' This check must come before e.Result is read, because reading Result after a failed
        ' DoWork throws. On failure, the message goes to the title bar and the bound data stays as
        ' it was.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges set to False, incoming rows overwrite the current values of rows
        ' with the same primary key. MissingSchemaAction.Ignore drops any column or table that
        ' SYSAVIA_RRHH lacks. For example, an extra column returned by SELECT * is discarded
        ' instead of being added to the schema.
        SYSAVIA_RRHH.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

End Class
End Namespace
