Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports ElraDor
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Docking
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository

Namespace Singletons
''' <summary>
''' Form whose constructor first builds the designer controls and then subscribes its Load, toolbar
''' click and row-validation handlers by hand; each instance owns its own Controller record, which
''' none of the handlers here read.
''' </summary>
Public NotInheritable Class WalletMainForm

    ''' <summary>
    ''' Each form instance gets its own WalletRecord, created before the constructor body runs.
    ''' </summary>
    Public Property Controller As New WalletRecord

    ''' <summary>
    ''' WinForms raises Load once, before the form is first shown, so subscribing here guarantees
    ''' WalletMainForm_Load runs even if a caller shows the form right after constructing it.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        AddHandler MyBase.Load, AddressOf WalletMainForm_Load
        ' These subscriptions must come after InitializeComponent, which creates the bar items and
        ' grid view; before it those fields are Nothing and AddHandler would throw. Each
        ' AddHandler adds a subscription, so also wiring a handler with Handles would run it twice
        ' per event.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' DevExpress raises ValidateRow when the focused row's edits are about to be committed,
        ' for example when focus moves to another row or the view loses focus.
        AddHandler BandedGridView2.ValidateRow, AddressOf BandedGridView2_ValidateRow
        ' None of these handlers has a Handles clause, so the matching AddHandler line is their
        ' only link to an item; deleting one leaves that button clickable but unhandled, with no
        ' compile error.
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick

    End Sub


    ''' <summary>
    ''' This handler runs after the constructor has finished, so every designer control and every
    ''' subscription above already exists when it executes.
    ''' </summary>
    Private Sub WalletMainForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The clicked item is also available as e.Item, so one method could serve several buttons if
    ''' they were subscribed to it instead of to separate handlers.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' e.Valid starts as True, so the row is committed unless the handler sets it to False, which
    ''' keeps focus on the row and shows the view's error message.
    ''' </summary>
    Private Sub BandedGridView2_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub

    ''' <summary>
    ''' Like each click handler here, this one runs on the UI thread during the click, so long work
    ''' inside it freezes the form until it returns.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' This is the last handler wired in the constructor, and each handler there is subscribed
    ''' exactly once.
    ''' </summary>
    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
