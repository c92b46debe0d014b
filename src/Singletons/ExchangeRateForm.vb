Namespace Singletons
Partial Public NotInheritable Class ExchangeRateForm

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ExchangeRateForm_Load
        ' Must follow InitializeComponent, since BarButtonItem1 is only created there.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

End Class
End Namespace
