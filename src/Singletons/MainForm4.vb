' Defines the main DevExpress form, whose constructor does all of its setup in a fixed order. It
' creates the background task worker, runs early initialization and two resource-driven Apply
' calls, and then builds the designer controls. After that it sets the process-wide security
' protocol from a resource constant, fills session data, sets the caption and wires the control
' and worker events. Steps placed before InitializeComponent cannot use the form's controls, and
' steps after it can.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports System.Data.SqlClient
Imports System.Data
Imports System.Net

Namespace Singletons
Public NotInheritable Class MainForm4
    Inherits XtraForm

#Region "HERENCIA"
    ''' <summary>
    ''' Although this field is declared WithEvents, its DoWork handler is attached with AddHandler
    ''' at the end of the constructor.
    ''' </summary>
    Private WithEvents MoverArchivoTask As TaskWorker
    Public Property Localizer As Localizer
#End Region

    Dim ds As New DataSet


    Public Sub New()

        ' The worker is created first, so the DoWork subscription at the end of the constructor
        ' has an object to attach to.
        Me.MoverArchivoTask = New TaskWorker()

        ' This call runs before InitializeComponent, so it must not reference any designer
        ' control.
        inicia()

        ' Both Apply calls take their arguments from SecondaryResource lookups by numeric key, and
        ' they also run before the controls exist.
        SingletonHolder31533.Apply(SecondaryResource.GetString2(3161068))
        SingletonHolder13417.Apply(SecondaryResource.GetString2(3161097))

        ' Este llamado es exigido por el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        ServicePointManager.SecurityProtocol = CType(PrimaryResource.GetConstant(1242624), SecurityProtocolType)

        ' This call follows InitializeComponent and the security protocol assignment, so the
        ' controls and that protocol setting are already in place when it runs.
        LlenarAnioSesion()

        ' The caption is set through Captions from a resource string, after the controls are
        ' built.
        Captions.SetText(Me, SecondaryResource.GetString2(3157466))

        AddHandler Me.Load, AddressOf Me.MainForm4_Load
        AddHandler Me.SimpleButton5.Click, AddressOf Me.SimpleButton5_Click
        AddHandler Me.SimpleButton4.Click, AddressOf Me.SimpleButton4_Click
        AddHandler Me.SimpleButton3.Click, AddressOf Me.SimpleButton3_Click
        AddHandler Me.TextEdit1.Click, AddressOf Me.TextEdit1_Click
        AddHandler Me.SimpleButton2.Click, AddressOf Me.SimpleButton2_Click
        AddHandler Me.SimpleButton1.Click, AddressOf Me.SimpleButton1_Click
        AddHandler Me.SimpleButton6.Click, AddressOf Me.SimpleButton6_Click
        AddHandler Me.LookUpEdit1.ProcessNewValue, AddressOf Me.LookUpEdit1_ProcessNewValue
        AddHandler Me.HyperlinkLabelControl1.Click, AddressOf Me.HyperlinkLabelControl1_Click
        AddHandler Me.SimpleButton7.Click, AddressOf Me.SimpleButton7_Click
        ' This subscription would throw if MoverArchivoTask were still Nothing, which is why the
        ' worker is created at the top of the constructor.
        AddHandler Me.MoverArchivoTask.DoWork, AddressOf Me.CopyWorker_DoWork
    End Sub

    Private Sub MainForm4_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextEdit1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub LookUpEdit1_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub CopyWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub inicia()
    End Sub

    Private Sub LlenarAnioSesion()
    End Sub

End Class
End Namespace
