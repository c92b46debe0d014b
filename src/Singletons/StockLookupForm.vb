' Sets up a DevExpress ribbon form whose settings start from numeric constants read through
' PrimaryResource.GetConstant. Its constructor routes button, ribbon item, grid and text box
' events to private handlers. The shown title lives in TextEdit1's edit value, written by SetTitle
' and read back by GetTitle. A configured dialog key opens help before normal key processing
' continues.
Namespace Singletons
Partial Public NotInheritable Class StockLookupForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Property CurrentRow As DataRow
    ''' <summary>
    ''' The looked-up constant is converted with CType to AppGlobals.PriorityLevel, with no check
    ''' that it names a defined member of that enumeration.
    ''' </summary>
    Public Property _Modulo As AppGlobals.PriorityLevel = CType(PrimaryResource.GetConstant(293008), AppGlobals.PriorityLevel)
    Public Property Id As Integer = PrimaryResource.GetConstant(293012)
    Public Property _IDProducto_Selected As String = ""
    ''' <summary>
    ''' This flag and _Multiselect are True whenever their looked-up constant is nonzero, and False
    ''' only for zero.
    ''' </summary>
    Public Property _Preload As Boolean = PrimaryResource.GetConstant(293016) <> 0
    Public Property _NumSuc As Integer = PrimaryResource.GetConstant(293020)
    Public Property _Multiselect As Boolean = PrimaryResource.GetConstant(293024) <> 0
    Public Property SelectedRows As DataRow()

    Public Sub New()
        InitializeComponent()
        AddHandler Me.FormClosing, AddressOf StockLookupForm_FormClosing
        AddHandler Me.Load, AddressOf StockLookupForm_Load
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        ' SimpleButton2 and BarButtonItem3 share one handler, as do SimpleButton1 and
        ' BarButtonItem2, so a button and its ribbon item run the same code.
        AddHandler SimpleButton2.Click, AddressOf BarButtonItem3_ItemClick
        AddHandler TextEdit1.KeyDown, AddressOf TextEdit1_KeyDown
        AddHandler SimpleButton1.Click, AddressOf Print_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf Print_Click
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

    Public Sub SetTitle(value As String)
        ' The title is held as TextEdit1's edit value, reached through ScreenMembers; GetTitle
        ' reads that same value back and turns it into text with TextEdits.ToText.
        EditValues.SetEditValue(ScreenMembers.GetTextEdit1(Me), value)
    End Sub

    Public Function GetTitle() As String
        Return TextEdits.ToText(EditValues.GetEditValue(ScreenMembers.GetTextEdit1(Me)))
    End Function

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            Case CType(PrimaryResource.GetConstant(292624), Keys)
                ScreenHelp.OpenHelp(Me)
        End Select
        ' Base processing runs for every key, the help key included, so opening help does not
        ' consume the keystroke.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub StockLookupForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub StockLookupForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub Print_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
