Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab

Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports System.Data.SqlClient
Imports DevExpress.XtraScheduler.Internal
Imports DevExpress.Utils

Namespace Singletons
''' <summary>
''' Shows a ribbon window whose data is loaded in the background after it first appears. The
''' constructor first passes the form and a resource string to ScreenSettings, then builds the
''' designer controls, and then attaches every event handler, so no handler can fire before its
''' control exists. Loading the form starts the CargaDS worker, which reads the check-in and room
''' tables through LeerTablas. When the worker finishes, its result is merged into DS_HOTEL on the
''' UI thread, or the error message replaces the window title. Until that merge, DS_HOTEL holds none
''' of the loaded rows.
''' </summary>
Public Class HotelCheckInForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Evaluated once per instance, before the constructor body; any nonzero value gives True.
    ''' </summary>
    Friend _stateFlag As Boolean = PrimaryResource.GetConstant(1168356) <> 0

    ''' <summary>
    ''' The Load handler is wired here, so creating the form does not start the data load; showing
    ''' it does. A form that is constructed but never shown never calls LeerTablas.
    ''' </summary>
    Public Sub New()
        ' Runs before InitializeComponent, so every designer field is still Nothing when this is
        ' called.
        ScreenSettings.SetIDProducto_IMP_Hospedaje(Me, SecondaryResource.GetString2(2945336))
        InitializeComponent()

        ' Handlers are attached here instead of with Handles clauses, so each fires once per
        ' instance; adding Handles for the same event would run it twice. This block must stay
        ' after InitializeComponent, because AddHandler on a Nothing field throws.
        AddHandler MyBase.Load, AddressOf HotelCheckInForm2_Load
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler RepositoryItemDateEdit2.ButtonClick, AddressOf RepositoryItemDateEdit2_ButtonClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        ' DoWork runs on a worker thread and must not touch controls; progress and completion are
        ' raised on the thread that started the worker.
        AddHandler CargaDS.DoWork, AddressOf CargaDS_DoWork
        AddHandler CargaDS.ProgressChanged, AddressOf CargaDS_ProgressChanged
        AddHandler CargaDS.RunWorkerCompleted, AddressOf CargaDS_RunWorkerCompleted
        AddHandler SchedulerStorage1.AppointmentChanging, AddressOf SchedulerStorage1_AppointmentChanging
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler SchedulerControl1.EditAppointmentFormShowing, AddressOf SchedulerControl1_EditAppointmentFormShowing
        AddHandler ResourcesTree1.CustomDrawNodeCell, AddressOf ResourcesTree1_CustomDrawNodeCell
        AddHandler ResourcesTree1.Click, AddressOf ResourcesTree1_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarEditItem2.EditValueChanged, AddressOf BarEditItem2_EditValueChanged
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler RegistrosVisiblesEdit.EditValueChanged, AddressOf RegistrosVisiblesEdit_EditValueChanged
        AddHandler RibbonGalleryBarItem1.GalleryItemClick, AddressOf RibbonGalleryBarItem1_GalleryItemClick
    End Sub

    ''' <summary>
    ''' Nothing until a caller sets it; the constructor never assigns it.
    ''' </summary>
    Public Property IDProducto_IMP_Hospedaje As String

    ''' <summary>
    ''' Load is raised only the first time the form is shown, so the worker starts once per
    ''' instance. Calling RunWorkerAsync again while the worker is still busy would throw
    ''' InvalidOperationException.
    ''' </summary>
    Private Sub HotelCheckInForm2_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargaDS.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemDateEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The BackgroundWorker catches any exception from LeerTablas and passes it to
    ''' RunWorkerCompleted as e.Error, instead of letting it escape on the worker thread.
    ''' </summary>
    Private Sub CargaDS_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and DS_HOTEL takes them in RunWorkerCompleted.
        e.Result = LeerTablas("HOT_CheckInInfo", "HOT_Rooms")
    End Sub

    Private Sub CargaDS_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub CargaDS_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' This test must come before any use of e.Result. Reading Result after the work has failed
        ' rethrows the error, wrapped in a TargetInvocationException. On failure, DS_HOTEL is left
        ' as it was and only the title changes.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges set to False, a loaded row whose primary key matches a row already
        ' in DS_HOTEL overwrites that row's current values, including unsaved edits.
        ' MissingSchemaAction.Ignore keeps DS_HOTEL's schema fixed. Tables are matched by name,
        ' and any table or column that DS_HOTEL lacks, such as an extra column returned for
        ' HOT_Rooms, is silently dropped. The cast throws InvalidCastException if the worker
        ' returned anything other than a DataSet.
        DS_HOTEL.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    ''' <summary>
    ''' This and several later handlers take plain EventArgs. Visual Basic's relaxed delegate
    ''' conversion lets AddressOf attach them to events whose argument type derives from EventArgs.
    ''' The event-specific data is then reachable only through a cast of e.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentChanging(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SchedulerControl1_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ResourcesTree1_CustomDrawNodeCell(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ResourcesTree1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarEditItem2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This handler is attached in the constructor, so it runs on every change of the edit value,
    ''' including a change made from code.
    ''' </summary>
    Private Sub RegistrosVisiblesEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RibbonGalleryBarItem1_GalleryItemClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
