Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.LookAndFeel
Imports DevExpress.BonusSkins
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Namespace Singletons
''' <summary>
''' Hosts a DevExpress-based Windows Forms window whose constructor first builds its controls
''' through InitializeComponent and then attaches every event handler with AddHandler. The roja
''' field is computed from PrimaryResource.GetConstant during field initialization, so it is already
''' set before any handler can be attached or raised. Twenty-five numbered bar buttons each send
''' ItemClick to their own method. The two grid views share one DoubleClick handler, and the two bar
''' edit items share one EditValueChanged handler. Control passes from the constructor to the form's
''' Load event and then to whichever item the user acts on.
''' </summary>
Public NotInheritable Class AccountBalanceForm

    ''' <summary>
    ''' Read once per instance while the fields initialize, before the constructor body runs; any
    ''' nonzero constant gives True.
    ''' </summary>
    Dim roja As Boolean = (PrimaryResource.GetConstant(1631412) <> 0)

    Public Sub New()
        InitializeComponent()
        ' Handlers must be attached after InitializeComponent, since the controls are Nothing
        ' until then and AddHandler on them would throw. They are wired here rather than by
        ' Handles clauses, so adding a Handles clause as well would make a handler run twice.
        AddHandler Load, AddressOf AccountBalanceForm_Load
        ' Each numbered button is bound to the handler with its own number. Renaming or
        ' renumbering an item in the designer means updating its line here, or the build fails
        ' because the referenced member no longer exists.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        ' Both grid views share one handler, so it receives either view as sender.
        AddHandler GridView1.DoubleClick, AddressOf GridView_DoubleClick
        AddHandler GridView2.DoubleClick, AddressOf GridView_DoubleClick
        ' Both period selectors share one handler, and a change in either one raises it.
        AddHandler BarEditItem1.EditValueChanged, AddressOf BarEditItem_EditValueChanged
        AddHandler BarEditItem2.EditValueChanged, AddressOf BarEditItem_EditValueChanged
        ' Buttons 3 through 25 repeat the one-to-one pattern, so none of these handlers needs to
        ' inspect sender to learn which button was clicked.
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
    End Sub

    ''' <summary>
    ''' Runs once, when the Load event fires just before the form is first shown; by then
    ''' InitializeComponent has completed and all handlers below are attached.
    ''' </summary>
    Private Sub AccountBalanceForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Raised only by BarButtonItem1, and e.Item refers to the clicked bar item.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' To tell the views apart, compare sender by reference with GridView1 or GridView2. A
    ''' double-click on any area of either view raises this, so a hit test is needed to know whether
    ''' a row was under the pointer.
    ''' </summary>
    Private Sub GridView_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The sender is whichever bar edit item changed, and its EditValue holds the new value. The
    ''' event also fires when code assigns EditValue, not only on user input.
    ''' </summary>
    Private Sub BarEditItem_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Raised only by BarButtonItem3 on the UI thread, so it may read and change the form's
    ''' controls directly.
    ''' </summary>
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

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The last of the numbered handlers, attached at the end of the constructor; as with the
    ''' others, e.Item identifies BarButtonItem25.
    ''' </summary>
    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
