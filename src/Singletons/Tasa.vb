Namespace Singletons
''' <summary>
''' The rate dialog that TaxTableForm opens for one of three rate types (TipoTasa). The first
''' commit holds only its callers, so it is a plain dialog that names its type.
''' </summary>
Public NotInheritable Class Tasa
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property TipoTasa As Integer

    Private Sub Tasa_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = "Tasa " & TipoTasa
    End Sub
End Class
End Namespace
