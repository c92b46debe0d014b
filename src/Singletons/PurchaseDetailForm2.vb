' Partial form class that pairs with its designer half: the constructor builds the controls
' through InitializeComponent, then attaches one handler to each form, toolbar, spin-editor and
' button event. It also exposes three string properties that start empty. The attached handlers
' have empty bodies, so raising any of these events leaves the form and its properties unchanged.
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Namespace Singletons
Partial Public NotInheritable Class PurchaseDetailForm2

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.FormClosed, AddressOf PurchaseDetailForm2_FormClosed
        AddHandler Me.Load, AddressOf PurchaseDetailForm2_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        ' The value-change handler hooks the editor's Properties object rather than the SpinEdit
        ' control itself.
        AddHandler SpinEdit1.Properties.EditValueChanged, AddressOf SpinEdit1_EditValueChanged
        AddHandler SpinEdit1.Click, AddressOf SpinEdit1_Click
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
    End Sub

    ''' <summary>
    ''' Initialised to empty strings, so a caller reading one before assigning it gets an empty
    ''' string rather than Nothing.
    ''' </summary>
    Public Property UIDDoc As String = ""
    Public Property CarpetaOffline As String = ""
    Public Property CarpetaOfflineSincronizada As String = ""

    Private Sub PurchaseDetailForm2_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub

    Private Sub PurchaseDetailForm2_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SpinEdit1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
