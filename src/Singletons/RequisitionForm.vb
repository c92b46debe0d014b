' A window that carries a document id and, from one toolbar button, opens another independent copy
' of itself.
Namespace Singletons
Public NotInheritable Class RequisitionForm

    ''' <summary>
    ''' This is an auto-property that starts at 0. Nothing shown sets it, so copies opened from
    ''' BarButtonItem2 start at 0.
    ''' </summary>
    Property IDDocumento As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub RequisitionForm_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Each click creates a separate window instead of reusing this one, so repeated clicks
        ' open several.
        Dim frm = New RequisitionForm
        frm.Show()


    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick

    End Sub


End Class
End Namespace
