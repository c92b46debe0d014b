Imports DevExpress.XtraBars

Namespace Singletons
Public NotInheritable Class ProductCharacteristicsForm
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so it can be read before any caller assigns
    ''' it.
    ''' </summary>
    Public Property IDProducto As String = ""
    ''' <summary>
    ''' The default comes from a resource constant. It is evaluated for each new instance before the
    ''' constructor body runs, and callers may overwrite it afterward.
    ''' </summary>
    Public Property IDTipoProd As Integer = PrimaryResource.GetConstant(78028)
    Private _Clasificadores As Hashtable = New Hashtable

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the grids and bar items
        ' are created there.
        AddHandler Me.Load, AddressOf ProductCharacteristicsForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow
        AddHandler GridView1.CustomRowCellEdit, AddressOf GridView1_CustomRowCellEdit
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridView2.ValidateRow, AddressOf GridView2_ValidateRow
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            ' keyData also carries modifier flags, so only the exact combination held in the
            ' resource constant matches. The same key pressed with extra modifiers gets only the
            ' base handling.
            Case CType(PrimaryResource.GetConstant(77844), Keys)
                ' Help opens for this form instance, and execution then falls through to the base
                ' call rather than returning early.
                ScreenHelp.OpenHelp(Me)
        End Select
        ' Base handling still runs after help opens, so the key keeps its default dialog
        ' behaviour.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub ProductCharacteristicsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub

    Private Sub GridView1_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub
End Class
End Namespace
