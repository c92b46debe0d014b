Namespace Singletons
''' <summary>
''' A sealed ribbon form; the product key and name are public settable properties that other code
''' can assign.
''' </summary>
Public NotInheritable Class ProductImagesForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    ''' <summary>
    ''' Both properties start as an empty string rather than Nothing, so reading them before any
    ''' assignment yields "".
    ''' </summary>
    Public Property _IDProducto As String = ""
    Public Property NombreProducto As String = ""
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent because the controls only exist from
        ' then on; a Handles clause on these would run them twice.
        AddHandler Load, AddressOf ProductImagesForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler GridControl1.Click, AddressOf GridControl1_Click
        ' The focused-row change fires whenever the grid's focused row moves, including by
        ' keyboard, so it is not tied to the grid's Click handler above.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler PictureEdit1.Click, AddressOf PictureEdit1_Click
        AddHandler PictureEdit1.ConvertEditValue, AddressOf PictureEdit1_ConvertEditValue
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub
#Region "TENSOR"

    ''' <summary>
    ''' With no explicit values, Thumbnail is 0 and FullSize is 1.
    ''' </summary>
    Public Enum ImageMode
        Thumbnail
        FullSize
    End Enum

#End Region

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' The match is on the whole keyData value, which carries modifier flags, so Shift+Escape
        ' (Keys.Escape Or Keys.Shift) does not equal Keys.Escape and leaves the form open.
        Select Case keyData

            Case Keys.Escape 'cerrar form con escape

                ' After closing, Escape still reaches the base handler below.
                Me.Close()

        End Select
        ' Every key, matched above or not, goes to the base class, whose result decides whether
        ' the key counts as processed; standard dialog keys such as Tab keep working.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub ProductImagesForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub PictureEdit1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PictureEdit1_ConvertEditValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
