Namespace Singletons
Partial Public NotInheritable Class RoomsForm

    Public Sub New()
        InitializeComponent()
        ' Attached after InitializeComponent, which creates these controls; before that call they
        ' are Nothing and AddHandler would throw.
        AddHandler Me.Load, AddressOf RoomsForm_Load
        AddHandler GridView4.DoubleClick, AddressOf GridView4_DoubleClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

End Class
End Namespace
