' Sets up a form for an authorized person whose toolbar button passes the vehicle plate editor's
' value and the MDI parent to GMaps.ShowDialog.
Namespace Singletons
Public NotInheritable Class AuthorizedPersonForm

    Public Sub New()
        ' This runs before InitializeComponent, so the localizer gets the form before its designer
        ' controls are created.
        FormTextLocalizer.Apply(Me, PrimaryResource.GetConstant(302240))
        InitializeComponent()
    End Sub

    Public Property IDAutorizado As Integer

    Private Sub AuthorizedPersonForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Vehiculo_PlacaTextEdit.Focus()

        ' The plate editor gets focus first, and its value is read only after that.
        GMaps.ShowDialog(Vehiculo_PlacaTextEdit.EditValue, Me.MdiParent)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

    End Sub

End Class
End Namespace
