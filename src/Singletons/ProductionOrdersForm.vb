Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Registrator
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.Utils
Imports Microsoft.AspNet.SignalR.Client
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraBars.Docking2010.Views

Namespace Singletons
''' <summary>
''' The designer half declares the controls as WithEvents fields, but all event wiring is done with
''' AddHandler in the constructor rather than Handles clauses.
''' </summary>
Public Class ProductionOrdersForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Auto-implemented property, so it is False on every new form until a caller sets it.
    ''' </summary>
    Public Property CancelarProcess As Boolean

    ''' <summary>
    ''' Field initializers run before the constructor body, so this ID is computed once per form
    ''' instance, before InitializeComponent.
    ''' </summary>
    Dim ProcessID As String = CLS_BASICS.HttpFunctions.GlobalVariables.CObjectID(CLS_BASICS.HttpFunctions.GlobalVariables.ObjectType.OrdenesProduccion)

    ''' <summary>
    ''' Each handler is attached once per form instance and never detached. The controls belong to
    ''' the form, so the subscriptions end when the form and its controls are disposed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the controls are created
        ' there and AddHandler on a field still Nothing throws. Adding a Handles clause for one of
        ' these methods would make it run twice.
        AddHandler Me.FormClosed, AddressOf ProductionOrdersForm_FormClosed
        ' WinForms raises FormClosing before FormClosed. If the FormClosing handler sets e.Cancel
        ' to True, the form stays open and FormClosed is not raised.
        AddHandler Me.FormClosing, AddressOf ProductionOrdersForm_FormClosing
        AddHandler Me.Load, AddressOf ProductionOrdersForm_Load
        ' Ribbon bar items raise ItemClick rather than Click. The handler gets the pressed item in
        ' e.Item, so one method could serve several buttons.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' The grid view raises FocusedRowChanged both for user navigation and for focus changes
        ' made in code, such as rebinding the data source.
        AddHandler GridView2.FocusedRowChanged, AddressOf GridView2_FocusedRowChanged
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        ' DoWork runs on a thread-pool thread and must not touch controls. ProgressChanged and
        ' RunWorkerCompleted are raised back on the UI thread when the worker is started from it.
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        ' The tree list raises FocusedNodeChanged when the focus moves between nodes, including
        ' when nodes are cleared or reloaded.
        AddHandler ProcesosAplicados.FocusedNodeChanged, AddressOf ProcesosAplicados_FocusedNodeChanged
        AddHandler VerDocBtn.ItemClick, AddressOf VerDocBtn_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler ExpandiAll.ItemClick, AddressOf ExpandiAll_ItemClick
        AddHandler ColapseAll.ItemClick, AddressOf ColapseAll_ItemClick
        AddHandler VerMateriales.ItemClick, AddressOf VerMateriales_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler CancelBtn.ItemClick, AddressOf CancelBtn_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
    End Sub

    Private Sub ProductionOrdersForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
    End Sub

    ''' <summary>
    ''' Runs before the form closes and can veto it through e.Cancel. e.CloseReason tells a user
    ''' close apart from an application exit or a Windows shutdown.
    ''' </summary>
    Private Sub ProductionOrdersForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Load is raised once, before the form is first shown, after the constructor has attached
    ''' every handler.
    ''' </summary>
    Private Sub ProductionOrdersForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' e.PrevFocusedRowHandle and e.FocusedRowHandle are row handles, not data source indexes.
    ''' Negative handles mark group rows or the absence of a focused row, so they cannot be used
    ''' directly to index the data.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The value assigned to e.Result is handed to RunWorkerCompleted. An exception thrown here is
    ''' not raised on this thread; it arrives in RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub CargaDS_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' This handler is raised only if the worker's WorkerReportsProgress is True and DoWork calls
    ''' ReportProgress. e.ProgressPercentage carries the number passed to ReportProgress.
    ''' </summary>
    Private Sub CargaDS_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Check e.Error and e.Cancelled first. Reading e.Result while either of them is set throws
    ''' instead of returning a value.
    ''' </summary>
    Private Sub CargaDS_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' e.Node can be Nothing when the tree list ends up with no focused node, for example after its
    ''' nodes are cleared. e.OldNode holds the node that lost focus.
    ''' </summary>
    Private Sub ProcesosAplicados_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs)
    End Sub

    Private Sub VerDocBtn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The tree list's ExpandAll opens every node at every level, which on a large tree can create
    ''' many node visuals at once.
    ''' </summary>
    Private Sub ExpandiAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ColapseAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub VerMateriales_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CancelBtn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
