Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Namespace Singletons
Public NotInheritable Class SettingsForm

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because the control fields are
    ''' declared without New and stay Nothing until then.
    ''' </summary>
    Sub New()
        InitializeComponent()

        ' Load is attached here in the constructor, before the form can be shown, so Me_Load is
        ' already attached when the first Load is raised.
        AddHandler Load, AddressOf Me_Load
        ' SelectedIndexChanged fires only when the index actually changes, so picking the item
        ' that is already selected does not reach the handler.
        AddHandler ComboBoxEdit1.SelectedIndexChanged, AddressOf ComboBoxEdit1_SelectedIndexChanged
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        ' Both colour pickers and the colouring check box share one handler, so changing either
        ' colour or toggling the check re-runs the same routine.
        AddHandler Skin_Color2.ColorChanged, AddressOf Skin_Colorear_CheckedChanged
        AddHandler Skin_Color1.ColorChanged, AddressOf Skin_Colorear_CheckedChanged
        AddHandler Skin_Colorear.CheckedChanged, AddressOf Skin_Colorear_CheckedChanged
        AddHandler Skin_touch.ValueChanged, AddressOf Skin_touch_ValueChanged
        ' Each bar item gets its own handler, and ItemClickEventArgs identifies the item that was
        ' clicked.
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' ButtonClick is raised by the editor's embedded buttons, not by typing, and
        ' ButtonPressedEventArgs identifies which button was pressed.
        AddHandler ButtonEdit1.ButtonClick, AddressOf ButtonEdit1_Properties_ButtonClick
        ' TextChanged runs on every text change, whether it comes from typing or from code, so it
        ' can fire alongside the ButtonClick handler above.
        AddHandler ButtonEdit1.TextChanged, AddressOf ButtonEdit1_TextChanged
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
        ' IdiomaCombo reports button presses through ButtonClick rather than a selection event, so
        ' only pressing one of its editor buttons reaches this handler.
        AddHandler IdiomaCombo.ButtonClick, AddressOf IdiomaCombo_ButtonClick
    End Sub

    ''' <summary>
    ''' Because the handlers are wired with AddHandler rather than Handles, the method names carry
    ''' no binding; renaming one needs only the matching AddHandler line changed.
    ''' </summary>
    Private Sub Me_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Skin_Colorear_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Skin_touch_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ButtonEdit1_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub ButtonEdit1_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub IdiomaCombo_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

End Class
End Namespace
