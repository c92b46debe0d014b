Imports MonteberSkinRed.ucmb
Namespace Singletons
''' <summary>
''' A sealed DevExpress ribbon form, so it cannot be subclassed; all of its event wiring is done in
''' code in the constructor rather than through Handles clauses.
''' </summary>
Public NotInheritable Class PurchaseDocumentsForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each AddHandler runs once per instance, so every handler below is subscribed exactly once
    ''' for the life of the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the buttons, views and worker; AddHandler
        ' on a field that is still Nothing would throw.
        AddHandler Me.Load, AddressOf PurchaseDocumentsForm2_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        ' DoWork runs on a pool thread, so it must not touch controls; ProgressChanged and
        ' RunWorkerCompleted come back on the starting thread.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        ' ProgressChanged is raised only when DoWork calls ReportProgress, and that call throws
        ' unless the worker's WorkerReportsProgress property is True.
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        ' RunWorkerCompleted is raised whether DoWork finishes normally, is cancelled, or throws;
        ' in the throwing case the exception arrives in e.Error instead of propagating.
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    ''' <summary>
    ''' Load is raised once, before the form is first displayed, which is after the constructor has
    ''' finished all of this wiring.
    ''' </summary>
    Private Sub PurchaseDocumentsForm2_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Whatever is assigned to e.Result here is passed to RunWorkerCompleted as its e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Reading e.Result when e.Error is set or e.Cancelled is True throws, so those two should be
    ''' checked first.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
