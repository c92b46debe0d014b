Namespace Singletons
Public NotInheritable Class PurchaseDetailsForm2

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates these controls. Adding a Handles clause
        ' for any of these events would make its handler run twice.
        AddHandler Load, AddressOf PurchaseDetailsForm2_Load
        AddHandler FormClosing, AddressOf PurchaseDetailsForm2_FormClosing
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
        AddHandler SimpleButton4.Click, AddressOf SimpleButton4_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler SimpleButton5.Click, AddressOf SimpleButton5_Click
    End Sub

    ''' <summary>
    ''' Load is raised once, just before the form is first shown, after the constructor has
    ''' finished.
    ''' </summary>
    Private Sub PurchaseDetailsForm2_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True here keeps the form open; e.CloseReason tells whether the user,
    ''' code or Windows started the close.
    ''' </summary>
    Private Sub PurchaseDetailsForm2_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so code here must not touch controls; hand any outcome
    ''' back through e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' Runs on the thread that started the worker, normally the UI thread; an exception thrown in
    ''' DoWork arrives here as e.Error instead of propagating.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
    End Sub
End Class
End Namespace
