Imports DevExpress
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.ServiceModel
Imports DevExpress.Utils

Namespace Singletons
''' <summary>
''' Declared NotInheritable, so no type can derive from it; every instance gets exactly the Load
''' handler and the eleven ribbon button handlers that the constructor attaches.
''' </summary>
Public NotInheritable Class AnnualTaxForm

    ''' <summary>
    ''' InitializeComponent must run first; it creates the ribbon buttons, so adding handlers before
    ''' it would hit Nothing fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Load is attached inside the constructor, so the handler is in place before the new
        ' object reaches any caller, and therefore before Load can be raised.
        AddHandler Load, AddressOf AnnualTaxForm_Load
        ' These handlers are wired only here, so also adding a Handles clause to one would run it
        ' twice per click.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' Each button is paired with the handler that carries its own number. Pairing a button
        ' with another button's handler would send its clicks there, and a handler whose button is
        ' left out of this list never runs.
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
    End Sub

    Private Sub AnnualTaxForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The e argument is DevExpress.XtraBars.ItemClickEventArgs, which carries the clicked item in
    ''' e.Item. Because each button has a handler of its own, none of these handlers needs to
    ''' inspect it to tell the buttons apart.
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

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
