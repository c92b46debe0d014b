Imports DevExpress.XtraBars
Imports DevExpress.Utils
Namespace Singletons
Partial Public NotInheritable Class CheckInMovementsForm

    ''' <summary>
    ''' Holds a check-in id, a payment document and a modal flag as public properties that callers
    ''' set before or after showing the form. The constructor wires toolbar item clicks, a tab-page
    ''' change and a grid double-click to private handlers, and all of these handler bodies are
    ''' empty. Escape goes through ProcessDialogKey, which hands the form to CerrarDialogoModal and
    ''' then passes the key on to the default dialog-key handling.
    ''' </summary>
    Public Property IDCheckIn As Integer
    Public Property InfoFacturaGenerada As PaymentRecords.PaymentDocument
    ''' <summary>
    ''' Starts False until a caller sets it, and the code in this class does not read it.
    ''' </summary>
    Public Property IsModal As Boolean = False

    Public Sub New()
        InitializeComponent()

        ' Handlers are attached here and not by Handles clauses, so each must be added once only;
        ' a second AddHandler makes the handler run twice per click.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' These two handlers take plain EventArgs, unlike the bar items, which pass
        ' ItemClickEventArgs.
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf XtraTabControl1_SelectedPageChanged
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        ' No handler is attached here for BarButtonItem8 or BarButtonItem11, so their clicks reach
        ' none of these methods.
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
    End Sub

    ''' <summary>
    ''' Only plain Escape matches here, because a modifier adds flag bits to keyData. The base call
    ''' still runs afterwards, so Escape and other dialog keys keep their usual handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case vbKeyEscape
                ' The form passes itself. Even if this call closes or hides the form, the key
                ' still goes to the base class next, which may act on it again, for example
                ' through a CancelButton.
                CerrarDialogoModal(Me)
        End Select
        ' The return value comes only from the base class, so the Escape branch never marks the
        ' key as handled by itself.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Each handler body below is empty, so its event has no effect. Code added to one runs once
    ''' per event, as long as the constructor attaches it only once.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' A GridView raises DoubleClick for any double-click in the view, not only on rows.
    ''' </summary>
    Private Sub GridView2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' BarButtonItem14 is the last item wired in the constructor.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
