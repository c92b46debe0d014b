' A search dialog that reads product tables on a background thread once the form loads and merges
' them into SYSAVIA. The constructor wires the control events after InitializeComponent. Load
' starts BackgroundWorker1, and DoWork reads the tables. RunWorkerCompleted then either merges the
' result on the UI thread or shows the error in the title bar. Title, Subtitle and SearchMode each
' keep a backing field and push every assigned value to a caption, while SearchCriteria groups the
' search defaults.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports Figuras
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
Partial Public NotInheritable Class ProductSearchForm
    ''' <summary>
    ''' Each form instance creates its own SearchCriteria, so criteria set on one dialog do not
    ''' carry over to the next.
    ''' </summary>
    Public Property BuscarInfo As SearchCriteria = New SearchCriteria
    ''' <summary>
    ''' The numeric defaults are read through PrimaryResource.GetConstant each time a SearchCriteria
    ''' is created, so each instance gets whatever the resource returns at its own creation.
    ''' </summary>
    Public NotInheritable Class SearchCriteria
        Public Property ValorBuscar As String = ""
        Public Property NumSuc As Integer = PrimaryResource.GetConstant(1864204)
        Public Property Seccion As Integer = PrimaryResource.GetConstant(1864208)
        Public Property TipoMovimiento As Integer = PrimaryResource.GetConstant(1864212)
        Public Property NumSucCEDIS As Integer = PrimaryResource.GetConstant(1864216)
    End Class

    ''' <summary>
    ''' The calling screen reads this back after the dialog; it starts as
    ''' SharedRow.CachedRow, not a row chosen here.
    ''' </summary>
    Public Property drSelected As DataRow = SharedRow.CachedRow
    ''' <summary>
    ''' Resolved from SecondaryResource when the form is constructed; assigning the property later
    ''' replaces that default.
    ''' </summary>
    Public Property LayoutName As String = SecondaryResource.GetString2(210171)

    Private _title As String = ""
    ''' <summary>
    ''' The setter mirrors the value onto GroupControl1's caption. The initial empty _title is never
    ''' pushed there, so that caption keeps whatever text it had until Title is assigned.
    ''' </summary>
    Public Property Title As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
            Captions.SetText(ScreenMembers.GetGroupControl1(Me), value)
        End Set
    End Property

    Private _subtitle As String
    ''' <summary>
    ''' Writes to the form's own caption, which RunWorkerCompleted also overwrites on failure, so
    ''' Subtitle can then differ from Me.Text. _subtitle starts as Nothing, unlike _title.
    ''' </summary>
    Public Property Subtitle As String
        Get
            Return _subtitle
        End Get
        Set(value As String)
            _subtitle = value
            Captions.SetText(Me, value)
        End Set
    End Property

    Private _searchMode As Integer = PrimaryResource.GetConstant(79096)
    ''' <summary>
    ''' The setter shows the mode in the status caption as a resource string with the number
    ''' appended; for example, setting 2 appends "2" to that string. The initializer value is not
    ''' shown until the property is set.
    ''' </summary>
    Public Property SearchMode As Integer
        Get
            Return _searchMode
        End Get
        Set(value As Integer)
            _searchMode = value
            Captions.SetCaption(ScreenMembers.GetStatus(Me), TextJoin.Concat(SecondaryResource.GetString2(209691), value))
        End Set
    End Property

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because the controls they hook do not
    ''' exist before it runs.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler MyBase.Load, AddressOf ProductSearchForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridView1.KeyDown, AddressOf GridView1_KeyDown
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler TextEdit1.KeyDown, AddressOf TextEdit1_KeyDown
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
    End Sub

    Public Property Localizer As Localizer

    ''' <summary>
    ''' Compares the whole keyData, modifiers included, against the help key constant. After opening
    ''' help it still passes the key to the base class, so the key is not consumed.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case CType(PrimaryResource.GetConstant(78948), Keys)
                ScreenHelp.OpenHelp(Me)
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Starts the background load; no loaded rows are in SYSAVIA until RunWorkerCompleted merges
    ''' the result.
    ''' </summary>
    Private Sub ProductSearchForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        e.Result = LeerTablas("Productos")
    End Sub

    ''' <summary>
    ''' Raised on the thread of the form that owns the worker. e.Error is checked first because
    ''' reading e.Result after DoWork has thrown raises an exception.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then
            ' The failure is reported only through the window title, replacing any Subtitle text,
            ' and nothing is merged.
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming values overwrite rows that have matching keys.
        ' MissingSchemaAction.Ignore drops tables and columns that SYSAVIA does not already
        ' define.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
