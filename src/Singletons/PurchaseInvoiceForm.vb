Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Namespace Singletons
Partial Public NotInheritable Class PurchaseInvoiceForm
    ''' <summary>
    ''' Auto-implemented with no validation; it starts as Nothing and keeps whatever string a caller
    ''' assigns.
    ''' </summary>
    Public Property IDsDocumentos As String
    ''' <summary>
    ''' Starts at 0 until a caller assigns it; the constructor's SetTipoMovimiento call receives the
    ''' form itself, not this property.
    ''' </summary>
    Public Property TipoMovimiento As Integer

    ''' <summary>
    ''' Builds the designer controls, then wires the Load event and every toolbar, grid and editor
    ''' handler in code.
    ''' </summary>
    Public Sub New()
        Me.Text = ""
        ' This runs before InitializeComponent, so any designer control it reached through the
        ' form would still be Nothing here; the value from PrimaryResource.GetConstant is passed
        ' straight through.
        ScreenSettings.SetTipoMovimiento(Me, PrimaryResource.GetConstant(106920))
        InitializeComponent()
        ' This must come after InitializeComponent, because the WithEvents fields stay Nothing
        ' until it creates the controls, and AddHandler on them would throw. Each handler is added
        ' once here; adding the same one again elsewhere would run it twice per event.
        AddHandler MyBase.Load, AddressOf PurchaseInvoiceForm_Load
        ' Each ItemClick handler takes DevExpress.XtraBars.ItemClickEventArgs so that AddressOf
        ' matches the bar item's event delegate; the order of these AddHandler calls sets no order
        ' between different events.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' The handler declares a plain EventArgs, which Visual Basic's relaxed delegate conversion
        ' accepts; reading the focused-row details inside it would need a cast of e.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' EditValueChanged can fire on each edit of the value, so this handler may run for every
        ' change, not only when the editor loses focus.
        AddHandler CostoUnitarioPactadoEdit.EditValueChanged, AddressOf CostoUnitarioPactadoEdit_EditValueChanged
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler CostoUnitarioFacturaIVAEdit.EditValueChanged, AddressOf CostoUnitarioFacturaIVAEdit_EditValueChanged
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
    End Sub

    ''' <summary>
    ''' It has no Handles clause, so the AddHandler in New is its only hookup; Load then raises it
    ''' once, before the form is first shown.
    ''' </summary>
    Private Sub PurchaseInvoiceForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' It is linked only by the AddHandler in New, so removing that line detaches this handler
    ''' without any compile error.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CostoUnitarioPactadoEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CostoUnitarioFacturaIVAEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Like every other handler here, it is reached only through AddHandler in New, so a renamed or
    ''' new toolbar button needs a matching line there.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
