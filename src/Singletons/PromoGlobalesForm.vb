Namespace Singletons
''' <summary>
''' Sealed form that wires all of its event subscriptions with AddHandler in the constructor rather
''' than with Handles clauses.
''' </summary>
Public NotInheritable Class PromoGlobalesForm
    ''' <summary>
    ''' Auto-implemented property, so a caller can set it after construction; each new form starts
    ''' with False.
    ''' </summary>
    Public Property IsVisor As Boolean = False
    ''' <summary>
    ''' Starts at 0 for each new form until a caller assigns a group.
    ''' </summary>
    Public Property IDGrupo As Integer = 0
    ''' <summary>
    ''' Declared with Dim at class level, so it is Private; each form instance creates its own
    ''' dataset when it is constructed.
    ''' </summary>
    Dim dtPZ As New ElraDor.MbDataSet

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the controls are created
        ' there and are Nothing before it.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        ' Each bar item gets its own handler, so none of these handlers needs to inspect sender to
        ' know which item was clicked.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' Both events are handled, so one pick from the list can run both handlers.
        AddHandler TipoPromoComboBoxEdit.SelectedIndexChanged, AddressOf TipoPromoComboBoxEdit_SelectedIndexChanged
        AddHandler TipoPromoComboBoxEdit.EditValueChanged, AddressOf TipoPromoComboBoxEdit_EditValueChanged
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' The condition editors share one ButtonClick handler; a new condition editor only reacts
        ' to its button if it gets its own line here.
        AddHandler CondicionIDTipoProdButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionTipoMovimientoButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionNumSucButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionIDUserButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionIDProductoButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionCantidadButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionImporteVentaTotalButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionContraseñaButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionNumeroSerieButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        ' This editor has two handlers, which run in the order attached: ButtonEdit_ButtonClick
        ' first, then CondicionNumeroSerieButtonEdit_ButtonClick.
        AddHandler CondicionNumeroSerieButtonEdit.ButtonClick, AddressOf CondicionNumeroSerieButtonEdit_ButtonClick
        ' The RequeridoPrevio editors and the ProductoDirecto editor share the Condicion editors'
        ' handler, so that handler gets the same event arguments type from all of them.
        AddHandler RequeridoPrevioIDProductoButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler RequeridoPrevioIDTipoProdButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionTipoProdCategoria1ButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler CondicionTipoProdCategoria2ButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler ProductoDirecto_DescuentoButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The selected index changes only through the list, unlike EditValue.
    ''' </summary>
    Private Sub TipoPromoComboBoxEdit_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' EditValueChanged is raised whenever EditValue changes, which can include values assigned
    ''' from code, not only picks from the list.
    ''' </summary>
    Private Sub TipoPromoComboBoxEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Sender is whichever ButtonEdit raised the click, and e.Button identifies which of that
    ''' editor's buttons was pressed. Both are needed because many editors share this one handler.
    ''' </summary>
    Private Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    ''' <summary>
    ''' Receives the same sender and event arguments as ButtonEdit_ButtonClick for the same click.
    ''' </summary>
    Private Sub CondicionNumeroSerieButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class

End Namespace
