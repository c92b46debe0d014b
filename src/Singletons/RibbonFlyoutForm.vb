Namespace Singletons
''' <summary>
''' Sealed, so no subclass can change its ribbon button handling; both item clicks are routed with
''' AddHandler in the constructor rather than Handles clauses.
''' </summary>
Public NotInheritable Class RibbonFlyoutForm

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent; AddHandler on a Nothing button throws.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
