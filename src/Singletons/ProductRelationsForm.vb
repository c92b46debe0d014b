Namespace Singletons
''' <summary>
''' Form that stores a selected code and, when the code is set, shows one field of the matching row
''' on a bar item. Its event handlers have no Handles clauses and are connected only by AddHandler
''' calls in the constructor.
''' </summary>
Public NotInheritable Class ProductRelationsForm

    ''' <summary>
    ''' Initialized so that GetSelectedCode never returns Nothing before the first SetSelectedCode
    ''' call.
    ''' </summary>
    Dim _selectedCode As String = ""

    Public Sub New()
        ' Runs before InitializeComponent, so the designer controls do not exist yet at this
        ' point.
        ScreenSettings.SetIDCliente(Me, PrimaryResource.GetConstant(250364))
        InitializeComponent()
        ' Handlers are attached after InitializeComponent because the bar items and GridView1 are
        ' created there; attaching earlier would fail on Nothing.
        AddHandler Load, AddressOf ProductRelationsForm_Load
        AddHandler FormClosing, AddressOf ProductRelationsForm_FormClosing
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.CellValueChanged, AddressOf GridView1_CellValueChanged
        AddHandler GridView1.CustomUnboundColumnData, AddressOf GridView1_CustomUnboundColumnData
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    ''' <summary>
    ''' Returns the code exactly as last passed to SetSelectedCode, whether or not a matching row
    ''' was found.
    ''' </summary>
    Public Function GetSelectedCode() As String
        Return _selectedCode
    End Function

    ''' <summary>
    ''' Stores the code first, then looks it up in a new InvoiceData built from a fresh
    ''' TableAccessor.GetProductosTable call, so each call repeats the table retrieval.
    ''' </summary>
    Public Sub SetSelectedCode(ByVal value As String)
        _selectedCode = value
        Dim data As New InvoiceData() With {._invoiceTable = TableAccessor.GetProductosTable(ScreenMembers.GetSYSAVIA(Me))}
        ' The code is stored even when no row matches; in that case the linked value on the form
        ' keeps its previous content.
        Dim row As DataRow = data.FindRow(_selectedCode)
        If row IsNot Nothing Then
            ' The caption comes from the row field named by SecondaryResource.GetString2(48847).
            ' That value passes through BoxedValue.GetObjectValue and AppSettings.Concat before it
            ' is set on the item returned by ScreenMembers.GetBarStaticItem1.
            Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), AppSettings.Concat(BoxedValue.GetObjectValue(RowFieldReader.Read(row, SecondaryResource.GetString2(48847))), ""))
        End If
    End Sub

    ''' <summary>
    ''' Auto-implemented property; setting it does not repeat the ScreenSettings.SetIDCliente call
    ''' made in the constructor.
    ''' </summary>
    Public Property IDCliente As Integer

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Modifier keys are part of keyData, so only the exact combination matches. The base call
        ' still runs afterwards.
        If CInt(keyData) = PrimaryResource.GetConstant(249620) Then
            ScreenHelp.OpenHelp(Me)
        End If
        ' Returning the base result means a matched help key is not reported as handled by this
        ' override itself.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub ProductRelationsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ProductRelationsForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' This handler and the ones below are reached only through the constructor's AddHandler calls.
    ''' Removing one of those lines silently disconnects the matching handler without a compile
    ''' error.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
    End Sub

    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' BarButtonItem6 gets no handler in the constructor, so the numbering of these handlers skips
    ''' it.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
