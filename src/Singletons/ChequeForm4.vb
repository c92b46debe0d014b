Namespace Singletons
''' <summary>
''' A DevExpress ribbon form whose instance keeps its own cheque ID and a HistoryTracker field, with
''' all ribbon click wiring done in the constructor through AddHandler rather than Handles clauses.
''' </summary>
Public Class ChequeForm4
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Private DxDocs As HistoryTracker
    ''' <summary>
    ''' Backing store for LastIDCheque; only that property reads or writes it.
    ''' </summary>
    Private _LastIDCheque As Integer

    ''' <summary>
    ''' InitializeComponent has to run first because it creates the BarButtonItem controls that the
    ''' AddHandler lines below subscribe to; before it runs those fields are Nothing and AddHandler
    ''' would throw.
    ''' </summary>
    Sub New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call. 
        Configurar()
        ' Reload runs before the ribbon handlers below are attached, so none of them is wired
        ' during the first load.
        Reload()
        ' Each button is bound to the handler with the same number, and since the constructor runs
        ' once per form, no handler is attached twice.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
    End Sub

    ''' <summary>
    ''' Stored exactly as set, with no checks; reads 0 until a caller assigns it.
    ''' </summary>
    Public Property LastIDCheque As Integer
        Get
            Return Me._LastIDCheque
        End Get
        Set(value As Integer)
            Me._LastIDCheque = value
        End Set
    End Property

    ''' <summary>
    ''' Every handler must keep the ItemClickEventArgs signature so AddressOf matches the ItemClick
    ''' delegate.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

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

    Private Sub Configurar()
    End Sub

    Private Sub Reload()
    End Sub

End Class
End Namespace
