Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraLayout

Namespace Singletons
Partial Public NotInheritable Class AuctionEditorForm
    Dim Historial As HistoryTracker

    ''' <summary>
    ''' This stays 0 until the caller assigns an auction.
    ''' </summary>
    Public Property IDSubasta As Integer = 0
    ''' <summary>
    ''' Typed by the RefreshCallback delegate declared further down, so a subscriber must be a Sub
    ''' with no parameters.
    ''' </summary>
    Public Event ActualizarGridPedidos As RefreshCallback
    ''' <summary>
    ''' The layout file sits next to the executable, for example "&lt;app
    ''' dir&gt;\DockManager_FARM.xml".
    ''' </summary>
    Public Overloads Property DockManagerFile As String = My.Application.Info.DirectoryPath & "\DockManager_FARM.xml"
    ''' <summary>
    ''' These are declared Overloads rather than Overrides, so a call through a reference typed as
    ''' the base class reaches the base member, not these. With this default, the dock layout is not
    ''' saved automatically unless a caller sets it to True.
    ''' </summary>
    Public Overloads Property AutoSaveLayout As Boolean = False
    ''' <summary>
    ''' Defaults to False, so docking stays off unless a caller turns it on before use.
    ''' </summary>
    Public Overloads Property AllowDocking As Boolean = False


    ''' <summary>
    ''' No package promotion by default: zero quantity and an empty name.
    ''' </summary>
    Public Property PromoCantidad As Double = 0
    Public Property PromoNombre As String = ""
    ''' <summary>
    ''' Starts as Nothing and holds whatever AuctionForm a caller assigns.
    ''' </summary>
    Public Property FARM_SubastasMain As AuctionForm

    ''' <summary>
    ''' Handlers are attached here with AddHandler rather than Handles clauses. Adding a Handles
    ''' clause for any of these events would make that handler run twice.
    ''' </summary>
    Sub New()
        InitializeComponent()

        ' The handlers are attached only after InitializeComponent, because the controls and
        ' components they hook up exist only once it has run. Attaching them earlier would throw a
        ' NullReferenceException.
        AddHandler Me.Load, AddressOf AuctionEditorForm_Load
        AddHandler Me.FormClosing, AddressOf AuctionEditorForm_FormClosing
        AddHandler Me.Shown, AddressOf AuctionEditorForm_Shown
        AddHandler DockManager1.ClosingPanel, AddressOf DockManager1_ClosingPanel
        AddHandler GridView1.CellValueChanged, AddressOf GridView1_CellValueChanged
        AddHandler TextEdit2.KeyPress, AddressOf TextEdit2_KeyPress
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler PrecioVentaTextEdit.EditValueChanged, AddressOf PrecioVentaTextEdit_EditValueChanged
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler IDDocumentoTextEdit.TextChanged, AddressOf IDDocumentoTextEdit_TextChanged
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        ' The BackgroundWorker1 trio splits the initial load. DoWork runs on a thread-pool thread,
        ' and RunWorkerCompleted comes back on the UI thread that started it, which is where
        ' DSFarm is changed.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler IDPresentacionLookUpEdit.EditValueChanged, AddressOf IDPresentacionLookUpEdit_EditValueChanged
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        ' This second worker has its own three handlers, so its work and its completion stay
        ' separate from the initial table load of BackgroundWorker1.
        AddHandler LoadDataInfoGrupoWorker.DoWork, AddressOf LoadDataInfoGrupoWorker_DoWork
        AddHandler LoadDataInfoGrupoWorker.ProgressChanged, AddressOf LoadDataInfoGrupoWorker_ProgressChanged
        AddHandler LoadDataInfoGrupoWorker.RunWorkerCompleted, AddressOf LoadDataInfoGrupoWorker_RunWorkerCompleted
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' Both package fields share one handler, so editing either one runs the same update.
        AddHandler PaquetesRequeridosTxt.EditValueChanged, AddressOf PaquetesRequeridosTxt_EditValueChanged
        AddHandler UnidadesPaqueteTxt.EditValueChanged, AddressOf PaquetesRequeridosTxt_EditValueChanged
        ' Leave fires once, when focus moves off the field. The shared EditValueChanged handler
        ' above fires on each edit instead.
        AddHandler UnidadesPaqueteTxt.Leave, AddressOf UnidadesPaqueteTxt_Leave
        AddHandler GridView4.DoubleClick, AddressOf GridView4_DoubleClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler PresentacionComboBoxEdit.TextChanged, AddressOf PresentacionComboBoxEdit_TextChanged
        AddHandler PresentacionComboBoxEdit.SelectedIndexChanged, AddressOf PresentacionComboBoxEdit_SelectedIndexChanged
        ' GridView.DoubleClick is raised for a double-click anywhere on the view, not only on a
        ' data row.
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
    End Sub

    ''' <summary>
    ''' Only F1 with no modifier matches, because keyData carries modifier bits. Shift+F1 falls
    ''' through untouched.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F1
                ScreenHelp.OpenHelp(Me)
        End Select
        ' The key still goes to the base class after help opens, so default dialog-key handling
        ' keeps working.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' ActualizarGridPedidos uses this signature, so subscribers receive no arguments.
    ''' </summary>
    Public Delegate Sub RefreshCallback()

    Private Sub AuctionEditorForm_Load(sender As Object, e As EventArgs)
        ' RunWorkerAsync throws InvalidOperationException if the worker is already busy. Load is
        ' raised once per form instance, so this starts the load exactly once.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub AuctionEditorForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub AuctionEditorForm_Shown(sender As Object, e As EventArgs)
    End Sub

    Private Sub DockManager1_ClosingPanel(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
    End Sub

    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub PrecioVentaTextEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub IDDocumentoTextEdit_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and DSFarm takes them in RunWorkerCompleted.
        Dim Datos As New DataSet()
        ' SqlDataAdapter.Fill opens a closed connection itself and closes it again afterwards, so
        ' each of the four fills opens and closes it in turn. The Using block disposes it when the
        ' loop ends, or if a fill throws.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            ' The table names come from this fixed array. Each one becomes both the query target
            ' and the name of the table created in Datos, so the names line up with DSFarm's
            ' tables for the Merge in RunWorkerCompleted.
            For Each Tabla In {"FARMSubastas", "FARMProveedoresAsignaciones", "Sucursales", "TiposPresentaciones"}
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    ' Filling with a table name creates that table in Datos from the query's
                    ' schema if it is missing. For example, rows from FARMSubastas land in
                    ' Datos.Tables("FARMSubastas").
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        ' The result is handed to RunWorkerCompleted. If any query throws, this line is never
        ' reached and the exception surfaces there as e.Error.
        e.Result = Datos
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Error must be checked before Result is read, because reading
        ' RunWorkerCompletedEventArgs.Result when Error is set throws instead of returning.
        If e.Error IsNot Nothing Then
            ' The failure message goes into the title bar and DSFarm is left as it was. The partly
            ' filled DataSet is simply dropped, so no partial merge happens.
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges set to False, incoming values overwrite current values in DSFarm
        ' rows that share a primary key. MissingSchemaAction.Ignore discards tables and columns
        ' DSFarm does not define; for example, an extra database column on Sucursales never
        ' reaches DSFarm. Rows in a table without a primary key are appended, so merging the same
        ' data twice would duplicate them.
        DSFarm.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub IDPresentacionLookUpEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This runs on a thread-pool thread, so it must not touch form controls. Results go back
    ''' through e.Result or ReportProgress.
    ''' </summary>
    Private Sub LoadDataInfoGrupoWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' ProgressChanged is raised on the UI thread, and only when the worker calls ReportProgress
    ''' with WorkerReportsProgress enabled.
    ''' </summary>
    Private Sub LoadDataInfoGrupoWorker_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Raised on the UI thread after DoWork ends, whether it finished, threw or was cancelled.
    ''' </summary>
    Private Sub LoadDataInfoGrupoWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Both PaquetesRequeridosTxt and UnidadesPaqueteTxt route here, so sender tells which of the
    ''' two fields changed.
    ''' </summary>
    Private Sub PaquetesRequeridosTxt_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Raised only when focus leaves UnidadesPaqueteTxt, after any EditValueChanged calls for the
    ''' edits made while it had focus.
    ''' </summary>
    Private Sub UnidadesPaqueteTxt_Leave(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridView4_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Typing in the combo raises TextChanged for each change of text, separately from
    ''' SelectedIndexChanged below.
    ''' </summary>
    Private Sub PresentacionComboBoxEdit_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub PresentacionComboBoxEdit_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Like GridView4, this fires on a double-click anywhere on GridView2, headers and empty space
    ''' included.
    ''' </summary>
    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Every ItemClick handler in this class, including this one, is attached once in Sub New.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
