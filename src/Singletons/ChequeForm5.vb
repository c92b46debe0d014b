Namespace Singletons
Partial Public NotInheritable Class ChequeForm5

    ''' <summary>
    ''' Subscribes the Load event and three bar button clicks with AddHandler, once per new
    ''' instance, so no handler runs twice for one event.
    ''' </summary>
    Public Sub New()
        ' Runs before InitializeComponent, ahead of any designer setup of the form.
        FormLocalizer.Apply(Me, PrimaryResource.GetConstant(585568))
        InitializeComponent()
        ' Runs after InitializeComponent, as the button fields stay Nothing until assigned there.
        AddHandler Load, AddressOf ChequeForm5_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

    ''' <summary>
    ''' Stays 0 until the caller sets it.
    ''' </summary>
    Public Property IDCheque As Integer

    ''' <summary>
    ''' Raised when the form first loads, after the constructor has finished; IDCheque is still 0
    ''' then unless the caller set it before showing the form.
    ''' </summary>
    Private Sub ChequeForm5_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
