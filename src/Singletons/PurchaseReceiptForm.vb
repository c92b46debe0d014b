Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.BandedGrid

Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
''' <summary>
''' Cannot be inherited. Its shown behavior is the per-instance settings below and the constructor,
''' which attaches each control event to its own private handler.
''' </summary>
Public NotInheritable Class PurchaseReceiptForm

#Region "Variables"

    ''' <summary>
    ''' Public, so a caller can set it after construction and before the form is shown. It starts as
    ''' a string rather than Nothing, so string members called on it do not throw a null reference
    ''' error.
    ''' </summary>
    Public Property IDsDocumentos As String = ""

    ''' <summary>
    ''' A non-generic Hashtable stores keys and values as Object, so any read needs a cast. Indexing
    ''' with a key that is absent returns Nothing instead of throwing, which any reader must handle.
    ''' Each instance gets its own table.
    ''' </summary>
    Dim CargaXMLDetalle As Hashtable = New Hashtable

    ''' <summary>
    ''' These initializers run once per instance before the constructor body, so the resource
    ''' constants are read at construction, not on Load.
    ''' </summary>
    Public Property TipoMovimiento As Integer = PrimaryResource.GetConstant(113452)
    ''' <summary>
    ''' Read with the same timing as TipoMovimiento. A change to the constant after the form is
    ''' built does not reach this instance unless a caller sets the property again.
    ''' </summary>
    Public Property _ConfigDiasMinimosCaducidad As Integer = PrimaryResource.GetConstant(113456)

    ''' <summary>
    ''' Any nonzero constant turns this flag on and only zero leaves it off. The same rule holds for
    ''' the other flags below.
    ''' </summary>
    Public Property ValidaProductoAlEscanearServidor As Boolean = PrimaryResource.GetConstant(113460) <> 0
    ''' <summary>
    ''' Holds whichever row CachedRow returned at construction. If CachedRow later gives a different
    ''' row, this property does not follow it; it changes only when a caller assigns it.
    ''' </summary>
    Public Property drProducto As DataRow = SharedRow.CachedRow

    Dim Historial As HistoryTracker

    ''' <summary>
    ''' Uses the same nonzero rule and the same construction-time read as the flags around it.
    ''' Because the property is public, a caller can still override it before the form loads.
    ''' </summary>
    Public Property RequiereAlmacen As Boolean = PrimaryResource.GetConstant(113464) <> 0
    ''' <summary>
    ''' Looked up by numeric key when the instance is built. It is not looked up again later, so the
    ''' value stays fixed unless a caller assigns the property.
    ''' </summary>
    Public Property DefaultTipoProducto As String = SecondaryResource.GetString2(181860)
    ''' <summary>
    ''' Another nonzero-rule flag read at construction. Like the other public flags, a caller may
    ''' replace it after New and before Load.
    ''' </summary>
    Public Property AllowDocking As Boolean = PrimaryResource.GetConstant(113468) <> 0

    Public Property DockManagerFile As String = ""

    ''' <summary>
    ''' Private, unlike the flags above. Only code inside this class can change it after its
    ''' construction-time value is read.
    ''' </summary>
    Dim FormEsCargado As Boolean = PrimaryResource.GetConstant(113472) <> 0

#End Region

    ''' <summary>
    ''' InitializeComponent must run before the AddHandler calls, because every control field is
    ''' Nothing until then and attaching a handler would throw. Each handler is attached once per
    ''' instance here, so attaching it again would make it run twice.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Load is raised once, the first time the form is shown. Its handler therefore runs after
        ' the constructor and after any properties a caller sets between New and Show.
        AddHandler MyBase.Load, AddressOf PurchaseReceiptForm_Load
        AddHandler DockManager1.ClosingPanel, AddressOf DockManager1_ClosingPanel
        ' A bar item raises ItemClick both for a mouse click and for its shortcut key, so one
        ' handler covers both ways of invoking the command.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler CodigoBarraEdit.KeyDown, AddressOf CodigoBarraEdit_KeyDown
        AddHandler CodigoBarraEdit.ButtonClick, AddressOf CodigoBarraEdit_ButtonClick
        ' A GridView raises DoubleClick for a double-click anywhere in the view, including column
        ' headers and empty space, not only on data rows. GridView2 below behaves the same way.
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' DoWork runs on a thread-pool thread and must not touch controls. ProgressChanged and
        ' RunWorkerCompleted come back on the UI thread when the worker is started from it.
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        ' A handler on a repository item covers every in-place editor the grid creates from it,
        ' not a single cell.
        AddHandler RepositoryUbicacionLookup.ButtonClick, AddressOf RepositoryUbicacionLookup_ButtonClick
        ' Click is raised for a mouse click and also when the focused button is activated from the
        ' keyboard.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        ' BarButtonItem17 is attached after BarButtonItem18, and BarButtonItem10 further down
        ' after BarButtonItem25. This order has no effect, because each AddHandler targets a
        ' different item's event.
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
    End Sub

    Private Sub PurchaseReceiptForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The parameter is typed as the base EventArgs. Visual Basic's relaxed delegate conversion
    ''' lets AddressOf bind this method to an event whose arguments are a derived type. The same
    ''' applies to the other handlers declared with EventArgs. Members of the specific argument type
    ''' are reachable only by casting e.
    ''' </summary>
    Private Sub DockManager1_ClosingPanel(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CodigoBarraEdit_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub CodigoBarraEdit_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Because the repository item's handler is attached once, this single method receives button
    ''' clicks from every in-place location editor the grid creates. The sender is the active
    ''' editor, not the repository item itself.
    ''' </summary>
    Private Sub RepositoryUbicacionLookup_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
