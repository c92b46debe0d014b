Imports System.Data.SqlClient
Namespace Singletons
Public NotInheritable Class CustomFieldsForm

    ''' <summary>
    ''' Wires the form's Load event and the five ribbon buttons to their handlers, so every handler
    ''' below is reached only through this constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the ribbon buttons are
        ' Nothing until it creates them.
        AddHandler Load, AddressOf CustomFieldsForm_Load
        ' Each button is paired with the handler of the same number; reordering these lines does
        ' not change which handler a button calls.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

    Private Sub CustomFieldsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The DevExpress ItemClickEventArgs passed here carries the clicked ribbon item in its Item
    ''' property.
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
End Class
End Namespace
