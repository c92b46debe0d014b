' Loads the form's data without blocking the UI. Load starts a BackgroundWorker whose DoWork reads
' the FARM_Grupos tables through LeerTablas into a separate DataSet. RunWorkerCompleted then runs
' on the UI thread and merges that DataSet into DSFarm. If the read throws, the error message
' becomes the form caption and nothing is merged.
Imports System.ComponentModel
Namespace Singletons
Public NotInheritable Class GroupsForm

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Handlers are attached here, after InitializeComponent, because the designer-created
        ' controls such as GridView1 and DockManager1 exist only once it has run.
        AddHandler Load, AddressOf GroupsForm_Load
        AddHandler FormClosing, AddressOf GroupsForm_FormClosing
        AddHandler Shown, AddressOf GroupsForm_Shown
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView3.DoubleClick, AddressOf GridView3_DoubleClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler DockManager1.StartDocking, AddressOf DockManager1_StartDocking

    End Sub

    ''' <summary>
    ''' These defaults are read from PrimaryResource once, when the form is constructed, so a caller
    ''' must set the properties before use to override them.
    ''' </summary>
    Public Property NumSucCEDIS As Integer = PrimaryResource.GetConstant(122732)
    Public Property IDGrupoDrSelected As DataRow = Nothing
    Public Property Cantidad As Double = PrimaryResource.GetDoubleConstant(122736)
    ''' <summary>
    ''' The file is resolved next to the running executable, so it does not depend on the current
    ''' working directory.
    ''' </summary>
    Public Property DockManagerFile As String = System.IO.Path.Combine(Application.StartupPath, "DockManagerFile.bin")
    Public Property AllowDocking As Boolean = PrimaryResource.GetConstant(122744) <> 0

    ''' <summary>
    ''' Each option is turned on when its constant is nonzero. If progress reporting ends up off,
    ''' any ReportProgress call on this worker throws InvalidOperationException.
    ''' </summary>
    Private WithEvents BackgroundWorker1 As New BackgroundWorker With {.WorkerReportsProgress = PrimaryResource.GetConstant(122748) <> 0, .WorkerSupportsCancellation = PrimaryResource.GetConstant(122752) <> 0}

    Private Sub GroupsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub GroupsForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub GroupsForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and DSFarm takes them in RunWorkerCompleted.
        e.Result = LeerTablas("FARM_Grupos")
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Error must be checked before Result, since reading Result after DoWork failed rethrows
        ' that failure.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, the loaded values overwrite DSFarm's current values on
        ' matching rows. MissingSchemaAction.Ignore drops any table or column DSFarm's schema
        ' lacks, rather than adding it.
        DSFarm.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView3_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub DockManager1_StartDocking(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
