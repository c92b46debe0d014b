Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
''' <summary>
''' Per-window state lives in these properties. VB runs their initializers after the base
''' constructor and before the body of New, so each value already exists when InitializeComponent
''' runs.
''' </summary>
Public NotInheritable Class ChequeMainForm

    ''' <summary>
    ''' Each window builds its own fingerprint form when it is created.
    ''' </summary>
    Public Property LectorHuellaF As FingerprintEnrollForm = New FingerprintEnrollForm()

    ''' <summary>
    ''' This has no initializer, so it stays Nothing until some caller assigns it. Code that reads
    ''' it must allow for that.
    ''' </summary>
    Public Property dsOnIdentified As DataSet

    ''' <summary>
    ''' The date range starts at the moment the window is created.
    ''' </summary>
    Public Property LastDesde() As Date = Now

    ''' <summary>
    ''' Now is read separately for each of the two dates, so LastHasta can be a few ticks later than
    ''' LastDesde. Both carry the time of day rather than midnight: a window opened at 14:30 starts
    ''' with a range from 14:30 to 14:30.
    ''' </summary>
    Public Property LastHasta() As Date = Now

    ''' <summary>
    ''' GetConstant is called once per instance while the form is being constructed. A later change
    ''' to that value does not reach existing windows, and an exception thrown here escapes from
    ''' New.
    ''' </summary>
    Public Property LastNumSuc() As Integer = PrimaryResource.GetConstant(1093636)

    ''' <summary>
    ''' This has no initializer, so it is Nothing until assigned from outside.
    ''' </summary>
    Public Property Localizer As Localizer

    ''' <summary>
    ''' The AddHandler calls reach the bar items through their fields, so they must come after
    ''' InitializeComponent. On a field that is still Nothing, AddHandler throws
    ''' NullReferenceException.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.Load, AddressOf ChequeMainForm_Load
        ' The buttons are wired here rather than with Handles clauses, so adding Handles as well
        ' would run each handler twice.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        ' Each of the sixteen items gets exactly one handler, matched by number. The out-of-order
        ' registration has no effect, because the items raise separate events.
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick

    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData

            ' keyData includes modifier flags, so Shift+Escape arrives as Keys.Escape Or
            ' Keys.Shift and does not match this case. Only a bare Escape closes the window.
            Case Keys.Escape
                ' Close raises the form's closing events, so a FormClosing handler that sets
                ' Cancel keeps the window open even after Escape.
                Me.Close()

        End Select

        ' Every key, Escape included, still goes to the base handler, so the normal dialog-key
        ' handling keeps working after Close is asked for.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' This handler is attached in New rather than through a Handles clause, like the bar buttons,
    ''' so giving it a Handles clause too would make it run twice per load.
    ''' </summary>
    Private Sub ChequeMainForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
