' Builds a window whose constructor creates its controls, applies a caption, icon and skin, and
' attaches its event handlers in code rather than through Handles clauses. The selected row and
' the start and end dates are kept in private fields. Each setter writes its field and the
' matching editor together so the two start out in step. A help key is caught during dialog key
' processing, and normal key handling still goes ahead.
Namespace Singletons
Public Class DocumentRelationsForm

    Sub New()
        InitializeComponent()
        Me.Text = ModCompras.aempre
        Me.Icon = ModCompras.Icono
        BSkin(Me)
        ' Handlers are attached once per instance here. Adding the same AddHandler anywhere else
        ' would make that handler run twice for each event.
        AddHandler Me.FormClosing, AddressOf DocumentRelationsForm_FormClosing
        AddHandler Me.Load, AddressOf DocumentRelationsForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    Property _IDDocumento As Int32

    Private _selectedRow As Int32
    Private _startDate As DateTime
    Private _endDate As DateTime

    ''' <summary>
    ''' Returns the stored field, not the current value of TextEdit1, so a value typed into the
    ''' editor is not seen here unless the field is updated.
    ''' </summary>
    Public Function GetSelectedRow() As Int32
        Return _selectedRow
    End Function

    ''' <summary>
    ''' Writes the field and then the editor so both hold the same value. For example,
    ''' SetSelectedRow(5) leaves both the field and TextEdit1 at 5. Setting TextEdit1 directly would
    ''' leave GetSelectedRow returning the old value.
    ''' </summary>
    Public Sub SetSelectedRow(ByVal value As Int32)
        _selectedRow = value
        TextEdit1.EditValue = _selectedRow
    End Sub

    Public Function GetStartDate() As DateTime
        Return _startDate
    End Function

    ''' <summary>
    ''' Follows the same pattern as SetSelectedRow, pairing the start date field with DateEdit1.
    ''' </summary>
    Public Sub SetStartDate(ByVal value As DateTime)
        _startDate = value
        DateEdit1.EditValue = _startDate
    End Sub

    Public Function GetEndDate() As DateTime
        Return _endDate
    End Function

    ''' <summary>
    ''' Pairs the end date field with DateEdit2 in the same way.
    ''' </summary>
    Public Sub SetEndDate(ByVal value As DateTime)
        _endDate = value
        DateEdit2.EditValue = _endDate
    End Sub

    Property _ImporteRelacionadoAlCosto As Double
    Property _ImporteRelacionadoAlSaldo As Double
    Property _IsReadOnly As Boolean

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Reads the key to compare from PrimaryResource.GetConstant and casts it to Keys. A match
        ' opens the help for this form.
        If keyData = CType(PrimaryResource.GetConstant(1469832), Keys) Then
            ScreenHelp.OpenHelp(Me)
        End If
        ' The base call runs whether or not help was opened, so every key still gets the standard
        ' dialog key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub DocumentRelationsForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub DocumentRelationsForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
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

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
