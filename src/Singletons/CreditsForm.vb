Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlTypes
Imports System.ServiceModel.Description
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Globalization.CultureInfo
Imports System.Threading.Thread
Imports DevExpress.XtraGrid.Columns
Imports System.DirectoryServices
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports System.Net.Mail
Imports System.Drawing.Image
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraCharts
Imports System.Data.SqlClient
Namespace Singletons
''' <summary>
''' The controls are declared in the designer half of this partial class.
''' </summary>
Public NotInheritable Class CreditsForm

    ''' <summary>
    ''' A String field starts as Nothing, so any code that reads strForma before something assigns
    ''' it must allow for Nothing rather than assume an empty string.
    ''' </summary>
    Dim strForma As String

    ''' <summary>
    ''' Builds the designer controls, then subscribes this instance's handlers. The subscriptions
    ''' are made per instance, so a second CreditsForm gets its own set and does not double the
    ''' calls on the first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' These AddHandler calls must follow InitializeComponent, because the controls are Nothing
        ' until it runs and AddHandler on Nothing throws. Don't also give these methods a Handles
        ' clause for the same event, or each will run twice per event.
        AddHandler Me.FormClosing, AddressOf CreditsForm_FormClosing
        ' Load is raised only when the form is first shown, after New has returned, so subscribing
        ' here is early enough.
        AddHandler Me.Load, AddressOf CreditsForm_Load
        ' The event arguments carry no page, so a handler must read the new page from
        ' RibbonControl.SelectedPage, or from sender cast to RibbonControl.
        AddHandler RibbonControl.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged
        ' Each ribbon button gets its own handler, matched by number. A single shared handler
        ' could instead branch on e.Item.
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        ' The handler is attached to the repository item, so it fires for the button of every grid
        ' editor created from that item, not for one cell only.
        AddHandler RepositoryItemLookUpEdit3.ButtonClick, AddressOf RepositoryItemLookUpEdit3_ButtonClick
        ' Buttons 11 to 22 follow the same pattern as 3 to 10: one AddHandler per item, each to
        ' the handler of the same number.
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
    End Sub

    ''' <summary>
    ''' Leaving e.Cancel at False lets every close go ahead. Setting it to True keeps the form open,
    ''' and e.CloseReason tells a user close apart from an application shutdown.
    ''' </summary>
    Private Sub CreditsForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Runs once, after the constructor, just before the form first appears.
    ''' </summary>
    Private Sub CreditsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RibbonControl_SelectedPageChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' e.Item is the clicked BarButtonItem and e.Link is the link it was clicked through. Both are
    ''' useful if one handler ever serves several buttons.
    ''' </summary>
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

    ''' <summary>
    ''' The parameter is typed as EventArgs, yet it binds to ButtonClick through Visual Basic
    ''' delegate relaxation. At runtime e is a ButtonPressedEventArgs, so cast it and read its
    ''' Button property to tell the lookup's buttons apart. sender is the editor in the cell, not
    ''' RepositoryItemLookUpEdit3.
    ''' </summary>
    Private Sub RepositoryItemLookUpEdit3_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Like the other ItemClick handlers, it is raised on the UI thread, so it can touch the form's
    ''' controls directly.
    ''' </summary>
    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
