Imports DevExpress.Images
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports ElraDor.siscomlibMB

Namespace Singletons
''' <summary>
''' Ribbon form whose event handlers are all attached in the constructor rather than through Handles
''' clauses.
''' </summary>
Public NotInheritable Class CustodyForm
    ''' <summary>
    ''' The row limit starts from a constant read once per form instance, and SetRowLimit can
    ''' replace it later.
    ''' </summary>
    Private si As Integer = PrimaryResource.GetConstant(16320)
    ''' <summary>
    ''' True whenever the constant is anything but zero, not only when it is 1.
    ''' </summary>
    Private esAdmin As Boolean = (PrimaryResource.GetConstant(16324) <> 0)

    ''' <summary>
    ''' InitializeComponent has to run first: the controls and components hooked up below are
    ''' created there, so an AddHandler on one of them before it would throw NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Each AddHandler attaches one delegate per form instance, and New runs once per instance.
        ' Adding another AddHandler for the same event and method elsewhere would make that
        ' handler run twice per event.
        AddHandler Load, AddressOf CustodyForm_Load
        AddHandler FormClosed, AddressOf CustodyForm_FormClosed
        ' Every bar button gets its own handler, so none of them has to inspect e.Item to find out
        ' which button was clicked.
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridControl2.Click, AddressOf GridControl2_Click
        ' This handler takes plain EventArgs. Visual Basic relaxed delegate conversion still lets
        ' AddressOf bind it to the event, but code that needs the event's more specific argument
        ' members must change the parameter type first.
        AddHandler GridView2.FocusedRowChanged, AddressOf GridView2_FocusedRowChanged
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        ' DoWork runs on a thread-pool thread, so its handler must not read or write form
        ' controls. Pass data in through RunWorkerAsync's argument and out through e.Result.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        ' An exception thrown in DoWork is caught by the worker and shows up here as e.Error.
        ' Reading e.Result while e.Error is set throws, so check e.Error first.
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf XtraTabControl1_SelectedPageChanged
        AddHandler ButtonEdit2.EditValueChanged, AddressOf ButtonEdit2_EditValueChanged
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler Timer2.Tick, AddressOf Timer2_Tick
        ' Calling RunWorkerAsync on this worker while it is still busy throws
        ' InvalidOperationException. Callers starting it from a timer tick should check IsBusy
        ' first.
        AddHandler BackgroundWorker2.DoWork, AddressOf BackgroundWorker2_DoWork
        AddHandler BackgroundWorker2.RunWorkerCompleted, AddressOf BackgroundWorker2_RunWorkerCompleted
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        ' SelectionChanged and FocusedRowChanged are separate events. The first follows the set of
        ' selected rows in GridView1, the second the single focused row in GridView2.
        AddHandler GridView1.SelectionChanged, AddressOf GridView1_SelectionChanged
        ' EditValueChanged is raised whenever the editor's value changes, including assignments
        ' made from code. A handler that itself sets EditValue can therefore re-enter.
        AddHandler ButtonEdit1.EditValueChanged, AddressOf ButtonEdit1_EditValueChanged
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        ' If a control is renamed in the designer, the matching AddHandler line here stops
        ' compiling and must be updated by hand. No Handles clause follows the rename.
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
    End Sub

    ''' <summary>
    ''' Returns si as last stored by SetRowLimit. If SetRowLimit has never been called, it returns
    ''' the value GetConstant gave when the instance was built.
    ''' </summary>
    Public Function GetRowLimit() As Integer
        Return si
    End Function

    ''' <summary>
    ''' The limit is stored before the check, so a limit at or below the threshold is still kept and
    ''' returned by GetRowLimit; only the text passed on differs.
    ''' </summary>
    Public Sub SetRowLimit(ByVal limit As Integer)
        ' No range check is made, so zero or a negative limit is stored exactly as given.
        si = limit
        ' The comparison is inclusive, so a limit equal to the constant takes the fixed-text
        ' branch.
        If limit <= PrimaryResource.GetConstant(15364) Then
            ' The threshold constant is read on every call, unlike si and esAdmin, which are read
            ' once when the instance is built. The caption text in this branch is not formatted
            ' with limit, so the stored value does not appear in it.
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), SecondaryResource.GetString2(53481))
            ' The early return keeps the formatted caption below from overwriting this one, so
            ' each call sets the caption exactly once.
            Return
        End If
        ' The limit is inserted into the format string through String.Format.
        Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), String.Format(SecondaryResource.GetString2(53550), limit))
    End Sub

    ''' <summary>
    ''' Load is raised once, before the form is first shown and after New has attached all handlers.
    ''' </summary>
    Private Sub CustodyForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' FormClosed is raised after the form has already closed and cannot cancel the close;
    ''' cancelling needs FormClosing.
    ''' </summary>
    Private Sub CustodyForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    ''' <summary>
    ''' SelectedPageChanged is raised after the new tab page is already selected, so the control's
    ''' current page is the new one here.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' ButtonEdit2 has its own handler, separate from ButtonEdit1's, so the two editors can react
    ''' to value changes independently.
    ''' </summary>
    Private Sub ButtonEdit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' This handler runs on the thread that called RunWorkerAsync when that thread has a Windows
    ''' Forms synchronization context. Started from the UI thread, it may update controls directly.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ButtonEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The sender and e parameters follow the ItemClick event's delegate shape. Changing them to
    ''' types the event cannot supply would break the AddressOf binding in New.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This is the last handler attached in New. Adding a new event means both declaring its method
    ''' here and adding the matching AddHandler after InitializeComponent.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
