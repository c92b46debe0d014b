Namespace Singletons
Public Class FarmLinesForm
    Public Sub New()
        ' Settings are applied to Me before InitializeComponent runs, so this call acts on the
        ' form before any of its designer controls exist.
        FormSettings.Apply(Me, PrimaryResource.GetConstant(658772))
        InitializeComponent()
        ' Handlers are attached after InitializeComponent because the controls are Nothing until
        ' it runs.
        AddHandler Load, AddressOf FarmLinesForm_Load
        ' Double-clicks are caught on the GridControl itself, while row focus changes come from
        ' its GridView.
        AddHandler GridControl1.MouseDoubleClick, AddressOf GridControl1_MouseDoubleClick
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        ' The combo editor's button clicks are raised by its Properties object, not by the editor
        ' control.
        AddHandler GrupoSalubridadComboBoxEdit.Properties.ButtonClick, AddressOf GrupoSalubridadComboBoxEdit_ButtonClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
    End Sub

    ''' <summary>
    ''' Holds the IDLinea value of the last focused data row. It starts at 0 and keeps its previous
    ''' value when focus moves to no data row, because only a row that is not Nothing updates it.
    ''' </summary>
    Public Property IDLineaSelected As Integer

    ''' <summary>
    ''' Runs for dialog keys before the focused control handles them, so the help key works from any
    ''' control on the form.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            ' keyData includes modifier flags, so only that exact key and modifier combination
            ' matches.
            Case CType(PrimaryResource.GetConstant(658352), Keys)
                ScreenHelp.OpenHelp(Me)
        End Select
        ' The key still goes to the base after help opens, so it is never consumed here.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub FarmLinesForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridControl1_MouseDoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        ' GetFocusedDataRow returns Nothing when no data row has focus, for example on a group row
        ' or when the grid is empty.
        Dim Fila As DataRow = GridView1.GetFocusedDataRow()
        ' The cell comes back as Object and is converted to Integer on assignment. A DBNull in
        ' IDLinea would make that conversion throw.
        If Fila IsNot Nothing Then IDLineaSelected = Fila("IDLinea")
    End Sub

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

    Private Sub GrupoSalubridadComboBoxEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
