' A form that fills the SYSAVIA_RRHH DataSet with the "RRHH_Puestos" tables when it loads. The
' constructor attaches every event handler, and the Load handler starts BackgroundWorker1. The
' worker's DoWork reads the tables into a separate DataSet off the UI thread. Its
' RunWorkerCompleted handler then merges that DataSet into SYSAVIA_RRHH, or puts the error message
' in the title bar. IsEditMode keeps the edit flag and switches the ribbon's visibility with it.
Namespace Singletons
Public NotInheritable Class PositionsForm

    Private app As String = SecondaryResource.GetString2(2485559)
    Property CurrentRow As System.Data.DataRow
    ''' <summary>
    ''' This initializer skips the IsEditMode setter, so the ribbon's visibility changes only when
    ''' the property is assigned.
    ''' </summary>
    Private editMode As Boolean = PrimaryResource.GetConstant(1249252) <> 0

    ''' <summary>
    ''' InitializeComponent must run before AddHandler, because the controls do not exist until it
    ''' runs and AddHandler would throw on Nothing.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.FormClosing, AddressOf PositionsForm_FormClosing
        AddHandler Me.Load, AddressOf PositionsForm_Load
        AddHandler Me.Shown, AddressOf PositionsForm_Shown
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler TextEdit1.EditValueChanged, AddressOf TextEdit1_EditValueChanged
        AddHandler TextEdit1.ButtonClick, AddressOf TextEdit1_ButtonClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler Timer1.Tick, AddressOf Timer1_Tick

    End Sub

    Public Property IsEditMode As Boolean
        Get
            Return editMode
        End Get
        Set(value As Boolean)
            ' The flag is stored first, then the ribbon is shown or hidden by one of two
            ' constants, chosen by the new value.
            editMode = value
            If value Then
                VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(1248972) <> 0)
                Return
            End If
            VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(1248976) <> 0)
        End Set
    End Property

    Private Sub PositionsForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub PositionsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' The IsBusy check stops RunWorkerAsync from throwing InvalidOperationException if the
        ' worker is still running.
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub PositionsForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Off the UI thread: the tables the binding sources show, into a DataSet of their own.
        e.Result = LeerTablas("RRHH_Puestos")
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' When Error is set, reading e.Result would throw, so the merge is skipped and only the
        ' message is shown.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite matching rows by primary key. Ignore
        ' drops tables and columns that SYSAVIA_RRHH lacks. This handler runs on the form's
        ' thread, so bound controls update there.
        SYSAVIA_RRHH.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
