Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Namespace Singletons
''' <summary>
''' Code half of the partial form, whose base class RibbonForm and controls are declared in the
''' designer file. Event wiring is done by hand in the constructor.
''' </summary>
Public NotInheritable Class ChequeMovementsForm

    ''' <summary>
    ''' Any nonzero value enables the flag. Field initializers run before the constructor body, so
    ''' each flag is read once per form instance, and later changes to the constant do not reach an
    ''' open form.
    ''' </summary>
    Friend _layoutRestoreEnabled As Boolean = PrimaryResource.GetConstant(1623192) <> 0
    ''' <summary>
    ''' Uses the same nonzero rule as the flag above. Both flags are Friend instance fields, so
    ''' other code in the assembly can change them for one open form without affecting any other
    ''' form.
    ''' </summary>
    Friend _gridRestoreEnabled As Boolean = PrimaryResource.GetConstant(1623196) <> 0

    ''' <summary>
    ''' InitializeComponent must run before any AddHandler below, because the control fields are
    ''' Nothing until then and subscribing on them would throw.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.FormClosed, AddressOf ChequeMovementsForm_FormClosed
        ' Handlers are attached here instead of through Handles clauses. Adding a Handles clause
        ' to any of these methods would make it run twice per event.
        AddHandler Me.Load, AddressOf ChequeMovementsForm_Load
        ' Shown is raised once per form instance, the first time the form is displayed and after
        ' Load has finished. Work placed there runs while the loader started in Load may still be
        ' running.
        AddHandler Me.Shown, AddressOf ChequeMovementsForm_Shown
        ' Only clicks on the ribbon control itself raise this event. Clicks on its bar items raise
        ' their own ItemClick events, which are wired one by one below.
        AddHandler RibbonControl.Click, AddressOf RibbonControl_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' EditValueChanged is raised whenever the item's EditValue changes, including assignments
        ' made from code. A handler that sets the value itself will re-enter unless it guards
        ' against that.
        AddHandler BarEditItem1.EditValueChanged, AddressOf BarEditItem1_EditValueChanged
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' DoWork runs on a worker thread and must not touch controls. ProgressChanged and
        ' RunWorkerCompleted are raised back on the thread that started the worker, so the form
        ' can be updated from those.
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        ' ProgressChanged is raised only when DoWork calls ReportProgress, which also requires the
        ' worker's WorkerReportsProgress property to be true.
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        ' RunWorkerCompleted is raised whether DoWork finished or threw. An exception from DoWork
        ' does not propagate; it arrives in e.Error on the UI thread.
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        ' Same EditValueChanged behaviour as BarEditItem1: every change raises it, whether it
        ' comes from the user or from code.
        AddHandler BarEditItem2.EditValueChanged, AddressOf BarEditItem2_EditValueChanged
        ' A repository item's events are shared by every editor created from it. One subscription
        ' covers each cell or bar editor that uses RepositoryItemButtonEdit1. The handler takes a
        ' plain EventArgs, which Visual Basic accepts through relaxed delegate conversion.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        ' These handlers are never removed. The controls belong to this form and are disposed with
        ' it.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        ' Click on a button is raised by a mouse click and also by keyboard activation while the
        ' button has focus.
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
        AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        ' DoubleClick on the grid view carries only EventArgs, so a handler must ask the view
        ' itself which row or element was hit.
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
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
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem46.ItemClick, AddressOf BarButtonItem46_ItemClick
        AddHandler BarButtonItem47.ItemClick, AddressOf BarButtonItem47_ItemClick

    End Sub

    Private Sub ChequeMovementsForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
    End Sub

    ''' <summary>
    ''' Load runs once per form instance, before the form is first shown, so the worker is started
    ''' exactly once from here.
    ''' </summary>
    Private Sub ChequeMovementsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync returns immediately and queues DoWork on a thread-pool thread. A second
        ' call while the worker is still busy would throw InvalidOperationException.
        CargaDS.RunWorkerAsync()
    End Sub

    Private Sub ChequeMovementsForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RibbonControl_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Each ItemClick handler receives the clicked bar item in e.Item, so the same signature fits
    ''' every bar button wired in the constructor.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarEditItem1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CargaDS_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        Dim Datos As New DataSet()
        ' The connection is never opened explicitly. SqlDataAdapter.Fill opens a closed connection
        ' and closes it again after each fill, so the loop makes three open and close cycles on
        ' the same connection object.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            ' The array fixes both the load order and the DataTable names created in Datos. The
            ' names are concatenated straight into the query text, so only literal names belong in
            ' this list.
            For Each Tabla In {"CHEQUES", "TiposMovimiento", "Sucursales"}
                ' A new adapter is created for each table and disposed at the end of each pass.
                ' The connection is shared and is disposed once, after all three tables are
                ' loaded.
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    ' Fill with a table name creates that table in Datos if it does not exist,
                    ' using the adapter's default MissingSchemaAction of Add. Columns are added
                    ' but primary keys are not, so the tables carry no key information of their
                    ' own into the later merge.
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        ' e.Result is read back in RunWorkerCompleted. If any query above throws, this line is
        ' never reached and the exception is reported through e.Error instead.
        e.Result = Datos
    End Sub

    Private Sub CargaDS_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread because the worker was started from Load. Controls and the bound
    ''' DataSet can therefore be touched here, unlike in DoWork.
    ''' </summary>
    Private Sub CargaDS_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The error check must come before e.Result is read. Reading e.Result after DoWork has
        ' thrown raises a TargetInvocationException that wraps the original error.
        If e.Error IsNot Nothing Then
            ' The error message replaces the form caption, and the merge is skipped, so SYSAVIA
            ' keeps whatever data it already held.
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' Merge matches incoming rows to SYSAVIA's rows by SYSAVIA's primary keys; rows with no
        ' match are appended. With preserveChanges set to False, incoming values overwrite current
        ' values on matched rows. With MissingSchemaAction.Ignore, any table or column in Datos
        ' that SYSAVIA lacks is silently dropped. For example, if "Sucursales" has no table in
        ' SYSAVIA, none of its rows appear.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarEditItem2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The ButtonClick event supplies ButtonPressedEventArgs, but the parameter is typed as
    ''' EventArgs. To learn which button was pressed, the handler would have to cast e back to that
    ''' type.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem32_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Raised for a double-click anywhere in the view, not only on data rows.
    ''' </summary>
    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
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

    Private Sub BarButtonItem38_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem39_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem46_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem47_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
