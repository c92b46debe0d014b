Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports timer = System.Timers.Timer
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Utils

Namespace Singletons
''' <summary>
''' A form that keeps a plate string, a record DataSet, a video file path and a Localizer, and
''' declares an onPlaca event that passes a PlateInfo through the FrameHandler delegate. The
''' constructor sets those properties to empty values, builds the controls, and then attaches the
''' Load and FormClosing handlers, the grid's focused-row handler and five button Click handlers, so
''' all of them are wired before the form is shown.
''' </summary>
Public NotInheritable Class PlateCaptureForm

    ''' <summary>
    ''' A field initializer, so this runs once per instance, before the constructor body.
    ''' </summary>
    Dim bFirstLicense As Boolean = (PrimaryResource.GetConstant(1228240) <> 0)
    ''' <summary>
    ''' vehConfig and Detection have no initializer, so they stay Nothing until assigned, while
    ''' Filters exists from construction.
    ''' </summary>
    Dim vehConfig As ConfigStore
    Dim Detection As CaptureEngine
    Dim Filters As New ResultStore

    Public Property Placa As String

    Public Event onPlaca As FrameHandler
    Public Property Records As DataSet
    Public Property CapturarVideoFile As String
    Public Property Localizer As Localizer

    ''' <summary>
    ''' A subscriber to onPlaca must be a Sub taking one PlateInfo.
    ''' </summary>
    Public Delegate Sub FrameHandler(Placa As PlateInfo)


    Public Sub New()
        ' Start as empty values rather than Nothing, so readers need no null check.
        Placa = ""
        Records = New DataSet
        CapturarVideoFile = ""
        ' The Localizer receives the form before InitializeComponent runs, so at this point the
        ' form's controls do not exist yet.
        Localizer = New Localizer(Me)
        ' Controls are created here, so every AddHandler below must come after it; before this
        ' call GridView1 and the buttons are still Nothing.
        Me.InitializeComponent()
        ' This runs after InitializeComponent, so the combo boxes it fills already exist.
        InitializeComboBoxes()
        ' Handlers are attached with AddHandler, not Handles, so attaching one twice would make it
        ' run twice per event.
        AddHandler MyBase.FormClosing, AddressOf Me.PlateCaptureForm_FormClosing
        AddHandler MyBase.Load, AddressOf Me.PlateCaptureForm_Load
        AddHandler GridView1.FocusedRowChanged, AddressOf Me.GridView1_FocusedRowChanged
        AddHandler StopBtn.Click, AddressOf Me.StopBtn_Click
        AddHandler StartBtn.Click, AddressOf Me.StartBtn_Click
        AddHandler ClearBtn.Click, AddressOf Me.ClearBtn_Click
        AddHandler SaveConfigBtn.Click, AddressOf Me.SaveConfigBtn_Click
        AddHandler SimpleButton1.Click, AddressOf Me.SimpleButton1_Click
    End Sub

    Private Sub InitializeComboBoxes()
    End Sub

    Private Sub PlateCaptureForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub PlateCaptureForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub StopBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub StartBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ClearBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SaveConfigBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
