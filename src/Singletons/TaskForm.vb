' A form that reads one task row in the background when it opens and merges it into the bound
' dataset. Load starts LoadInfoWorker with _IDTarea. DoWork queries the database off the UI thread
' and returns the filled table as e.Result. RunWorkerCompleted then shows the error message or
' merges the rows into CRM_DS.
Namespace Singletons
Partial Public NotInheritable Class TaskForm
    Public Property _IDTarea As Integer
    Public Property _IDProyecto As Integer
    Public Property LayoutFileName As String
    Public Property Desde As Date
    Public Property Hasta As Date
    Public Property IsAddingNew As Boolean

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent, because the designer-created controls
        ' and worker must exist first.
        AddHandler FormClosed, AddressOf TaskForm_FormClosed
        AddHandler Load, AddressOf TaskForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler LoadInfoWorker.DoWork, AddressOf LoadInfoWorker_DoWork
        AddHandler LoadInfoWorker.ProgressChanged, AddressOf LoadInfoWorker_ProgressChanged
        AddHandler LoadInfoWorker.RunWorkerCompleted, AddressOf LoadInfoWorker_RunWorkerCompleted
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Help opens when the key matches the configured constant, and the key still goes on to
        ' the base method, so its default handling runs as well.
        If CInt(keyData) = PrimaryResource.GetConstant(624576) Then
            ScreenHelp.OpenHelp(Me)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' The task is read in the background once the form opens.
    ''' </summary>
    Private Sub TaskForm_Load(sender As Object, e As EventArgs)
        ' _IDTarea must be set before the form loads. RunWorkerAsync throws if the worker is still
        ' busy.
        LoadInfoWorker.RunWorkerAsync(_IDTarea)
    End Sub

    Private Sub TaskForm_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread: the task's row is read into a table of its own, which the bound
    ''' CRM_DS takes in RunWorkerCompleted.
    ''' </summary>
    Private Sub LoadInfoWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Dim Tareas As New DataTable("CRM_Tareas")
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM CRM_Tareas WHERE IdTarea = @IdTarea", Conexion)
                ' If no row matches, Tareas stays empty and the later merge adds nothing.
                Adaptador.SelectCommand.Parameters.AddWithValue("@IdTarea", e.Argument)
                Adaptador.Fill(Tareas)
            End Using
        End Using
        e.Result = Tareas
    End Sub

    Private Sub LoadInfoWorker_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
        Status.EditValue = e.ProgressPercentage
    End Sub

    ''' <summary>
    ''' Shows the task read, or the error that stopped the reading.
    ''' </summary>
    Private Sub LoadInfoWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then
            ' Exit Sub is required because reading e.Result when e.Error is set throws.
            DevExpress.XtraEditors.XtraMessageBox.Show(e.Error.Message)
            Exit Sub
        End If
        ' With preserveChanges False, incoming values overwrite the current values of rows with
        ' matching keys. Columns unknown to CRM_Tareas are dropped.
        CRM_DS.CRM_Tareas.Merge(CType(e.Result, DataTable), False, MissingSchemaAction.Ignore)
    End Sub
End Class
End Namespace
