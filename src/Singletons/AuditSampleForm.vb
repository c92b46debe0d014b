' Windows Forms class that carries two integer identifiers and keeps the data row that the shared
' cache holds when each instance is constructed.
Imports DevExpress.XtraGrid.Views.BandedGrid

Namespace Singletons
Public NotInheritable Class AuditSampleForm
    Public Property IDAuditoria As Integer
    Public Property IDDocDetalle As Integer

    Public Sub New()


        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        AddHandler Me.FormClosing, AddressOf AuditSampleForm_FormClosing
        ' Comes after InitializeComponent, which sets up the designer-created controls such as
        ' BarButtonItem1.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

    ''' <summary>
    ''' Read once during construction, so assign SharedRow.CachedRow before calling New; later
    ''' reassignment of the cache doesn't change this form's row.
    ''' </summary>
    Friend _currentRow As DataRow = SharedRow.CachedRow

    Private Sub Reporte_DocumentosMarcados_Load(sender As Object, e As EventArgs) Handles MyBase.Load



    End Sub

    Private Sub AuditSampleForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
