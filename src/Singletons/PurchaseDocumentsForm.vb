Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Gesture
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports System.Net.Mail
Imports System.ServiceModel
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.ToolbarForm
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Frames
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Container


Namespace Singletons
''' <summary>
''' Control fields and the Dispose override are declared in the designer part of this same class.
''' </summary>
Public NotInheritable Class PurchaseDocumentsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private documentHistory As HistoryTracker
    Private paymentAuthorization As PaymentAuthorizationForm
    Private chequePayment As ChequePaymentForm

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because the controls are created there
    ''' and AddHandler on a WithEvents field that is still Nothing throws. Adding a Handles clause
    ''' to any of these methods as well would make it run twice per event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Load is raised once, before the form is first shown, so attaching the handler here in
        ' the constructor is early enough for it to run on the first Show call.
        AddHandler Me.Load, AddressOf PurchaseDocumentsForm_Load
        ' The view's DoubleClick fires for a double click anywhere on the view, including column
        ' headers and empty space, so a handler that acts on a row has to check what was hit
        ' before it uses the focused row.
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler DetalleOCPanel.Click, AddressOf DetalleOCPanel_Click
        ' Each bar button raises its own ItemClick, and the clicked item arrives in e.Item, so
        ' having one handler per button means no handler has to work out which button was pressed.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        ' This is the control-level Click of the grid control, which is raised for a click on any
        ' part of the grid, not only on cells.
        AddHandler GridControl2.Click, AddressOf GridControl2_Click
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
    End Sub

    ''' <summary>
    ''' Both start as empty strings rather than Nothing, so string comparisons on them need no null
    ''' check before a value is assigned.
    ''' </summary>
    Public Property DocumentosRequierenAutorizacion As String = ""
    Public Property ValidarAutorizadoTiposDocumentos As String = ""

    ''' <summary>
    ''' Runs after the constructor has finished, so every designer-created control and every handler
    ''' attached above is already in place when this code runs.
    ''' </summary>
    Private Sub PurchaseDocumentsForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Takes the plain EventHandler parameters, because the view's DoubleClick event is attached as
    ''' an ordinary EventArgs event in the constructor.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub DetalleOCPanel_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The parameter list matches the ItemClickEventHandler delegate, so AddressOf in the
    ''' constructor binds it directly, and the same applies to all the other button handlers below.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl2_Click(sender As Object, e As EventArgs)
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

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
