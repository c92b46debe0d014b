Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
''' <summary>
''' Sealed ribbon form, so it cannot be subclassed; changes to its behaviour belong in this class
''' and its constructor wiring.
''' </summary>
Public NotInheritable Class ChequeForm6
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached here, after InitializeComponent, because the controls exist only
        ' once it returns; adding a Handles clause to these methods too would run each one twice
        ' per click.
        AddHandler Me.Load, AddressOf ChequeForm6_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        ' A repository item is a template shared by in-place editors, so this one subscription
        ' covers button clicks in every cell or bar editor that uses RepositoryItemButtonEdit1.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    ''' <summary>
    ''' Load fires once per instance, before the form is first shown, after the constructor has
    ''' attached every handler.
    ''' </summary>
    Private Sub ChequeForm6_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' e.Item is the clicked bar item, which here is always BarButtonItem1, since no other item is
    ''' subscribed to this method.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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
    ''' The parameter is typed EventArgs, which Visual Basic's relaxed delegate conversion lets bind
    ''' to ButtonClick; finding the pressed button needs a cast of e to ButtonPressedEventArgs.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
