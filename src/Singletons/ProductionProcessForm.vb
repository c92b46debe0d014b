Imports DevExpress.XtraEditors.Controls
Namespace Singletons
Public NotInheritable Class ProductionProcessForm


    Sub New()
        AddHandler Me.Load, AddressOf Form_Load

        InitializeComponent()

        ' Attach these only after InitializeComponent; before it the control fields are Nothing,
        ' so AddHandler would throw a NullReferenceException.
        AddHandler TreeList1.CellValueChanged, AddressOf TreeList1_CellValueChanged
        AddHandler TreeList1.FocusedNodeChanged, AddressOf TreeList1_FocusedNodeChanged
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler RepositoryItemLookUpEdit3.ButtonClick, AddressOf RepositoryItemLookUpEdit3_ButtonClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
    End Sub


End Class
End Namespace
