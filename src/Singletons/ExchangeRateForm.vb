Namespace Singletons
Partial Public NotInheritable Class ExchangeRateForm

    ''' <summary>
    ''' Builds the designer controls, then attaches the Load and click handlers in code.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ExchangeRateForm_Load
        ' Must follow InitializeComponent, since BarButtonItem1 is only created there.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

    ''' <summary>
    ''' Empty, so loading does nothing beyond the designer setup.
    ''' </summary>
    Private Sub ExchangeRateForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Empty, so clicking the bar item has no effect.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
