Namespace Singletons
Public NotInheritable Class PurchaseDetailForm3
    ''' <summary>
    ''' Handlers are attached here at run time rather than through Handles clauses, so each one is
    ''' attached once per instance and only after the designer has built the controls.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Attached in the constructor so it is already in place when Load is raised, which happens
        ' when the form is first shown.
        AddHandler Me.Load, AddressOf PurchaseDetailForm3_Load
        ' The toolbar items, Timer1 and BackgroundWorker1 are created in InitializeComponent, so
        ' attaching these handlers any earlier would fail on Nothing.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        ' DoWork runs on a thread-pool thread, so code added to that handler must not touch the
        ' form's controls directly.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        ' When RunWorkerAsync is called from the form's UI thread, RunWorkerCompleted is raised
        ' back on that thread, so the form can be updated there.
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
    End Sub

    Private Sub PurchaseDetailForm3_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub
End Class
End Namespace
