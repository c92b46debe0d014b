Namespace Singletons
''' <summary>
''' NotInheritable, so no derived form can add to or replace the handler wiring done in the
''' constructor.
''' </summary>
Public NotInheritable Class CertificateManagerForm

#Region "Declaraciones"
#End Region

#Region "Metodos"

    ''' <summary>
    ''' Handlers are attached with AddHandler instead of Handles clauses, so a second AddHandler for
    ''' the same item would make its handler run twice per click.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, because the ribbon items are Nothing until it creates
        ' them, and AddHandler on them would then throw.
        AddHandler Me.Load, AddressOf CertificateManagerForm_Load
        ' Each ribbon button is paired with the handler of the same number, so keep the pairing
        ' when adding or reordering buttons.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
    End Sub


#End Region

    ''' <summary>
    ''' Runs once, when the form first loads and before it is shown, through the Load subscription
    ''' made in the constructor.
    ''' </summary>
    Private Sub CertificateManagerForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Raised when BarButtonItem1 is clicked; e identifies the clicked item.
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

End Class
End Namespace
