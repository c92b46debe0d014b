Namespace Singletons
Public NotInheritable Class AuditoriaIncidenciasForm

    Private historial As HistoryTracker

    ''' <summary>
    ''' Wires each control event to its handler in this class. AddHandler is used instead of Handles
    ''' clauses, so a handler that is not attached here never runs, and attaching the same handler
    ''' twice would run it twice per event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because that call creates the
        ' controls and they are Nothing before it.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' KeyPress reports one character per call through KeyPressEventArgs, so text entered into
        ' this editor arrives as a series of calls rather than as one value.
        AddHandler LectorCodigoBarraEdit.KeyPress, AddressOf LectorCodigoBarraEdit_KeyPress
        ' DoubleClick on a DevExpress grid view is raised for the view as a whole and carries
        ' plain EventArgs, so the clicked row is not passed in.
        AddHandler GridView3.DoubleClick, AddressOf GridView3_DoubleClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        ' Attachment order across different controls has no effect, because each event keeps its
        ' own handler list; wiring BarButtonItem5 before BarButtonItem4 changes nothing.
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        ' ButtonClick fires only when one of the editor's embedded buttons is pressed.
        AddHandler UbicacionEdit.ButtonClick, AddressOf UbicacionEdit_ButtonClick
        ' EditValueChanged fires on every change to the value, including assignments made in code,
        ' and not only on user edits.
        AddHandler UbicacionEdit.EditValueChanged, AddressOf UbicacionEdit_EditValueChanged
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
    End Sub

    ''' <summary>
    ''' These initializers run once per form instance, before InitializeComponent, so each form
    ''' keeps the values read at construction.
    ''' </summary>
    Public Property drDocumentoSelected As DataRow = SharedRow.CachedRow
    ''' <summary>
    ''' Property initializers run inside the constructor, so if PrimaryResource.GetConstant throws,
    ''' the form is never constructed.
    ''' </summary>
    Public Property AuditarSobreDisponible As Integer = PrimaryResource.GetConstant(26320)
    ''' <summary>
    ''' Any nonzero constant turns this on; only zero turns it off.
    ''' </summary>
    Private Property LeyendoScanner As Boolean = PrimaryResource.GetConstant(26324) <> 0

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub LectorCodigoBarraEdit_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    End Sub

    Private Sub GridView3_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub UbicacionEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub UbicacionEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' BarButtonItem14 is the last item wired in the constructor. Like the other bar handlers, it
    ''' runs on the UI thread that raises the bar event.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
