' Defines a window that holds per-instance state: three invoice document objects, a file name, a
' customer ID and name, an insertion-type number and a DataTable named "ProductosXML". Its
' constructor builds the designer controls and then attaches handlers to the toolbar buttons, the
' grid view and the lookup editor. Pressing Escape closes the window through the dialog-key hook.
Namespace Singletons
Public NotInheritable Class InvoiceForm
    Dim data As New DataTable("ProductosXML")
    ''' <summary>
    ''' Each of the three document properties starts with its own instance, built from False and an
    ''' empty string, so none is Nothing on a new form unless a caller replaces it.
    ''' </summary>
    Public Property CFDI32 As InvoiceDocument2 = New InvoiceDocument2(False, "")
    Public Property CFDI33 As Invoice = New Invoice(False, "")
    Public Property CFDI40 As InvoiceDocument = New InvoiceDocument(False, "")
    Public Property FileName_ As String = ""
    ''' <summary>
    ''' The numeric properties default to 0 and the string properties to empty, so a fresh form
    ''' carries no customer or file until a caller sets them.
    ''' </summary>
    Public Property IDCliente As Int32 = 0
    Public Property NombreCliente As String = ""
    Public Property _TipoInsercion As Int32 = 0

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the controls they bind to
        ' are created there, and AddHandler on a control not yet created would throw.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.CellValueChanged, AddressOf GridView1_CellValueChanged
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler RepositoryItemLookUpEdit1.ButtonClick, AddressOf RepositoryItemLookUpEdit1_ButtonClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            ' Escape closes the form, but the key is still passed to the base implementation
            ' afterwards, so the default dialog-key processing also runs.
            Case Keys.Escape
                Close()
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
