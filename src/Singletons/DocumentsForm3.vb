Imports MB.Utilidades
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.ServiceModel.Channels
Imports ElraDor.MbDataSet
Namespace Singletons
''' <summary>
''' Form that keeps every event subscription in its constructor rather than in Handles clauses. Each
''' event is hooked once per instance, so adding a second AddHandler for the same pair would make
''' that handler run twice for each event.
''' </summary>
Public Class DocumentsForm3

#Region "Declaraciones"
    ''' <summary>
    ''' The value is copied from AppSaveFile.guardado when the instance is built. Later changes to
    ''' that value do not reach this flag. Because it is Friend, any code in the same assembly can
    ''' still overwrite it.
    ''' </summary>
    Friend _isConfigured As Boolean = Not AppSaveFile.guardado
    ''' <summary>
    ''' Shadows hides any base member named Localizer, so code holding this form through a
    ''' base-typed reference reaches the base member, not this property.
    ''' </summary>
    Public Shadows Property Localizer As Localizer
#End Region

    ''' <summary>
    ''' The AddHandler calls must follow InitializeComponent, which creates these controls and
    ''' workers. Reading an event of a field that is still Nothing throws NullReferenceException.
    ''' </summary>
    Public Sub New()
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()
        ' FormClosed is raised after the form has closed, so a handler can no longer cancel the
        ' close. Cancelling belongs to FormClosing.
        AddHandler Me.FormClosed, AddressOf DocumentsForm3_Closed
        ' Shown is raised only the first time the form is displayed. Hiding and showing the form
        ' again does not raise it again.
        AddHandler Me.Shown, AddressOf DocumentsForm3_Shown
        ' Load is wired before the form is first shown, so FormLoad runs on the first Show, before
        ' the Shown handler.
        AddHandler Me.Load, AddressOf FormLoad
        ' Field initializers run before this body, so the negated value from the declaration lasts
        ' only until here. After construction, _isConfigured equals AppSaveFile.guardado as read
        ' at this moment.
        _isConfigured = AppSaveFile.guardado
        ' ItemClick is raised for every link of a bar item, so this handler serves the item
        ' wherever the ribbon or a bar places it.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler NuevoDocBtn.ItemClick, AddressOf NuevoDocBtn_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' Keys reach the GridControl only while it has focus. An editor active in a cell may take
        ' the key first.
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        ' The view's DoubleClick is raised anywhere inside the view, including headers and empty
        ' space, not only on data rows.
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        ' DoWork runs on a thread-pool thread, so its handler must not touch controls.
        ' ProgressChanged and RunWorkerCompleted come back on the UI thread when the worker is
        ' started from it.
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        ' ProgressChanged is raised only when the worker has WorkerReportsProgress set to True.
        ' Calling ReportProgress without it throws InvalidOperationException.
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        ' RunWorkerCompleted is raised once per RunWorkerAsync call, whether DoWork returned,
        ' threw or was cancelled.
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        ' CheckedChanged is raised when Checked changes from code as well as from a click. Setting
        ' Checked inside the handler raises it again.
        AddHandler BarCheckItem1.CheckedChanged, AddressOf BarCheckItem1_CheckedChanged
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        ' Events on a repository item fire for every editor built from it, so these handlers serve
        ' each edit item that uses RepositoryItemButtonEdit2.
        AddHandler RepositoryItemButtonEdit2.ButtonClick, AddressOf RepositoryItemButtonEdit2_ButtonClick
        ' KeyDown on a repository item fires in whichever in-place editor is active, so one
        ' subscription covers every cell that uses this item.
        AddHandler RepositoryItemButtonEdit2.KeyDown, AddressOf RepositoryItemButtonEdit2_KeyDown
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
        AddHandler RepositoryItemButtonEdit3.ButtonClick, AddressOf RepositoryItemButtonEdit3_ButtonClick
        AddHandler RepositoryItemButtonEdit3.KeyDown, AddressOf RepositoryItemButtonEdit3_KeyDown
        AddHandler RepositoryItemButtonEdit4.ButtonClick, AddressOf RepositoryItemButtonEdit4_ButtonClick
        AddHandler RepositoryItemButtonEdit4.KeyDown, AddressOf RepositoryItemButtonEdit4_KeyDown
        AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
        AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
        AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
        AddHandler BarButtonItem40.ItemClick, AddressOf BarButtonItem40_ItemClick
        AddHandler BarButtonItem41.ItemClick, AddressOf BarButtonItem41_ItemClick
        AddHandler BarButtonItem42.ItemClick, AddressOf BarButtonItem42_ItemClick
        ' GalleryItemClick is raised per gallery item, so one handler serves every item in
        ' RibbonGalleryBarItem1.
        AddHandler RibbonGalleryBarItem1.GalleryItemClick, AddressOf RibbonGalleryBarItem1_GalleryItemClick
        AddHandler BuscarPorCliente.Click, AddressOf BuscarPorCliente_Click
        AddHandler BarButtonItem43.ItemClick, AddressOf BarButtonItem43_ItemClick
        ' CargaDSDocumentos is a separate worker from CargaDS, with its own busy state, so the two
        ' can run at the same time. Calling RunWorkerAsync on a worker that is already busy throws
        ' InvalidOperationException.
        AddHandler CargaDSDocumentos.DoWork, AddressOf CargaDSDocumentos_DoWork
        AddHandler CargaDSDocumentos.ProgressChanged, AddressOf CargaDSDocumentos_ProgressChanged
        AddHandler CargaDSDocumentos.RunWorkerCompleted, AddressOf CargaDSDocumentos_RunWorkerCompleted
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem44.ItemClick, AddressOf BarButtonItem44_ItemClick
        AddHandler BarButtonItem45.ItemClick, AddressOf BarButtonItem45_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
    End Sub

    ''' <summary>
    ''' By the time this runs, the form is closed. A form shown modelessly is also disposed, so its
    ''' controls must not be used afterward.
    ''' </summary>
    Private Sub DocumentsForm3_Closed(sender As Object, e As FormClosedEventArgs)
    End Sub

    ''' <summary>
    ''' Runs after the Load handler and after the first paint is queued. That makes it the point
    ''' where the window is already visible to the user.
    ''' </summary>
    Private Sub DocumentsForm3_Shown(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Load is raised once, just before the form is first displayed, and after the constructor has
    ''' wired every handler.
    ''' </summary>
    Private Sub FormLoad(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' e.Item is the bar item that was clicked and e.Link is the particular link the user pressed,
    ''' so one handler can tell placements apart.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub NuevoDocBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' e.KeyCode gives the key and e.Modifiers the held Ctrl, Shift or Alt. Setting
    ''' e.SuppressKeyPress also stops the KeyPress that would follow.
    ''' </summary>
    Private Sub GridControl1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    ''' <summary>
    ''' sender is the view rather than the GridControl. A hit test against the mouse position tells
    ''' a row from a header.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. Whatever is stored in e.Result arrives as e.Result in
    ''' CargaDS_RunWorkerCompleted. An exception thrown here does not crash the app; it arrives
    ''' there as e.Error.
    ''' </summary>
    Private Sub CargaDS_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' e.ProgressPercentage and e.UserState are the two values passed to ReportProgress from the
    ''' DoWork side. This handler runs on the UI thread when the worker was started from it.
    ''' </summary>
    Private Sub CargaDS_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Reading e.Result throws when e.Error is set or e.Cancelled is True, so those two must be
    ''' checked first. For example, if DoWork threw, e.Error holds that exception and reading
    ''' e.Result throws TargetInvocationException.
    ''' </summary>
    Private Sub CargaDS_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' sender is the item raising the event. Its Checked property already holds the new state when
    ''' this runs.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The event's argument type derives from EventArgs, and VB's relaxed delegate conversion
    ''' accepts a handler taking the base type. To learn which button was pressed, e must be cast to
    ''' the derived type.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit2_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' sender is the active in-place editor built from the repository item, not
    ''' RepositoryItemButtonEdit2 itself.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit2_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Like RepositoryItemButtonEdit2_ButtonClick, this receives e typed as the base EventArgs, so
    ''' the pressed button is reached only through a cast.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit3_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit3_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    ''' <summary>
    ''' One subscription on the repository item covers every cell editor built from
    ''' RepositoryItemButtonEdit4.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit4_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' e is typed as the base EventArgs, so the clicked gallery item is reached only after casting
    ''' to the derived argument type.
    ''' </summary>
    Private Sub RibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' sender is BuscarPorCliente, the control whose Click was hooked in the constructor.
    ''' </summary>
    Private Sub BuscarPorCliente_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Also runs on a thread-pool thread, separate from CargaDS_DoWork. A value stored in e.Result
    ''' here reaches CargaDSDocumentos_RunWorkerCompleted.
    ''' </summary>
    Private Sub CargaDSDocumentos_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' Receives only the calls that CargaDSDocumentos itself makes to ReportProgress. Progress from
    ''' CargaDS goes to CargaDS_ProgressChanged instead.
    ''' </summary>
    Private Sub CargaDSDocumentos_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread when the worker was started from it, so controls can be updated here.
    ''' e.Error and e.Cancelled must be checked before e.Result.
    ''' </summary>
    Private Sub CargaDSDocumentos_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' As with every ItemClick handler here, e.Item identifies the clicked item, so one handler
    ''' could serve several items if it were attached to more than one.
    ''' </summary>
    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
