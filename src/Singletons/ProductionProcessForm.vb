Imports DevExpress.XtraEditors.Controls
Namespace Singletons
''' <summary>
''' Sealed form whose event handlers are all attached with AddHandler in the constructor, so each
''' handler is subscribed once per instance.
''' </summary>
Public NotInheritable Class ProductionProcessForm


    Sub New()
        ' The form's own Load event can be subscribed before InitializeComponent because it
        ' belongs to Me rather than to a designer field, and Load is only raised later when the
        ' form is first shown.
        AddHandler Me.Load, AddressOf Form_Load

        InitializeComponent()

        ' Attach these only after InitializeComponent; before it the control fields are Nothing,
        ' so AddHandler would throw a NullReferenceException.
        AddHandler TreeList1.CellValueChanged, AddressOf TreeList1_CellValueChanged
        AddHandler TreeList1.FocusedNodeChanged, AddressOf TreeList1_FocusedNodeChanged
        ' The bar buttons raise ItemClick for each click, and each button gets its own handler.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' Subscribing on the repository item, rather than on a single editor, makes the handler
        ' receive button presses from the editors built from that item.
        AddHandler RepositoryItemLookUpEdit3.ButtonClick, AddressOf RepositoryItemLookUpEdit3_ButtonClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
    End Sub


    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TreeList1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CellValueChangedEventArgs)
    End Sub

    Private Sub TreeList1_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit3_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
