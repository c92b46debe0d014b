' Loads salary data in the background when the form loads and merges it into the SYSAVIA_RRHH
' DataSet on the UI thread. The constructor builds the designer controls, calls opcion and then
' attaches every event handler. Because handlers are attached there only once, each fires once per
' event. The load handler starts BackgroundWorker1, whose DoWork fills a separate DataSet through
' LeerTablas and whose completion handler either shows the error or merges.
Namespace Singletons
Public NotInheritable Class SalaryMinimumForm

    Dim MyMaster As String = "DESK_MASTER"
    Dim MySelect As System.Data.DataRow

    ''' <summary>
    ''' A Boolean initialised from 0, so it starts False; it backs IsBusy.
    ''' </summary>
    Dim UpdateData As Boolean = 0
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'Asignacion Master DB
        opcion()

        AddHandler Me.Load, AddressOf SalaryMinimumForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
    End Sub

    Public Property CurrentRow() As System.Data.DataRow
        Get
            Return Me.MySelect
        End Get
        Set(ByVal value As System.Data.DataRow)
            Me.MySelect = value
        End Set
    End Property

    ''' <summary>
    ''' Setting IsBusy also switches the wait cursor on the form that FindForm returns, so the busy
    ''' state and the cursor stay in step.
    ''' </summary>
    Public Property IsBusy() As System.Boolean
        Get
            Return Me.UpdateData
        End Get
        Set(ByVal value As System.Boolean)
            Me.UpdateData = value
            If value Then
                Me.FindForm.UseWaitCursor = True
            Else
                Me.FindForm.UseWaitCursor = False
            End If
        End Set
    End Property

    Private Sub SalaryMinimumForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync throws InvalidOperationException if the worker is still running, so a
        ' Load that arrives while it is busy is ignored instead.
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Off the UI thread: the tables the binding sources show, into a DataSet of their own.
        e.Result = LeerTablas("RRHH_SalariosMinimos")
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' On failure the message goes into the form's Text and SYSAVIA_RRHH is left untouched.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite the current values of matching rows.
        ' MissingSchemaAction.Ignore drops any tables or columns that SYSAVIA_RRHH does not
        ' already define.
        SYSAVIA_RRHH.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    ''' <summary>
    ''' Asignacion Master DB: what it assigns is not known.
    ''' </summary>
    Private Sub opcion()
    End Sub

End Class
End Namespace
