Namespace Singletons
Partial Public NotInheritable Class PurchaseMovementForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Public Property IDDocumento As Integer
    Public Property DefaultIDCliente As Integer
    Public Property DefaultIDProducto As String
    Public Property RequisicionesMain As DocumentsForm4
    Public Property Saldo As Double
    Public Property SaldoFinal As Double
    Dim Vista As HistoryTracker

    ''' <summary>
    ''' InitializeComponent must run first: the designer creates the controls and the worker there,
    ''' and AddHandler on a field that is still Nothing would throw a NullReferenceException. Wiring
    ''' with AddHandler here attaches each handler once per form instance.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler MyBase.Load, AddressOf PurchaseMovementForm_Load
        AddHandler Me.FormClosing, AddressOf PurchaseMovementForm_FormClosing
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler LookUpEdit1.EditValueChanged, AddressOf LookUpEdit1_EditValueChanged
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' DoWork runs on a thread-pool thread, while ProgressChanged and RunWorkerCompleted are
        ' raised back on the thread that called RunWorkerAsync, normally the UI thread.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' keyData includes modifier flags, so only a bare Escape matches; Shift+Escape, for
        ' example, has a different value and falls through to the base call.
        Select Case keyData
            Case Keys.Escape
                ' Closing raises FormClosing, so PurchaseMovementForm_FormClosing runs before the
                ' window goes away.
                Me.Close()

        End Select
        ' Escape still reaches the base class after Close is requested.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub PurchaseMovementForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub PurchaseMovementForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it must not touch the form's controls; anything it returns
    ''' through e.Result reaches RunWorkerCompleted.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' If DoWork throws, this still runs, with the exception in e.Error, and reading e.Result then
    ''' rethrows it.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    ''' <summary>
    ''' Fires only when the worker has WorkerReportsProgress set and DoWork calls ReportProgress.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Relaxed delegate conversion lets this EventArgs signature handle ValidateRow; the grid's
    ''' row-validation arguments arrive typed as EventArgs and need a cast to be read.
    ''' </summary>
    Private Sub GridView1_ValidateRow(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
