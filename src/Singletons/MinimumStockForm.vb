Namespace Singletons
Public NotInheritable Class MinimumStockForm
    ''' <summary>
    ''' Starts empty rather than Nothing, so reads before assignment get a non-null string.
    ''' </summary>
    Public Property IDProducto As String = ""

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the controls these handlers attach to.
        AddHandler Me.Load, AddressOf MinimumStockForm_Load
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    End Sub

    ''' <summary>
    ''' WinForms runs this during key preprocessing, before the focused control handles the key, so
    ''' help opens from anywhere on the form.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' The full Keys value is compared, so modifier bits count: the same key with Shift or Ctrl
        ' gives a different integer.
        If CInt(keyData) = PrimaryResource.GetConstant(245644) Then
            ScreenHelp.OpenHelp(Me)
        End If
        ' The help key is not consumed; base dialog-key handling still runs for every key.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub MinimumStockForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Raised before the grid commits an edited row; its Valid flag decides whether the edit is
    ''' kept.
    ''' </summary>
    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
