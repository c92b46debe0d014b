Imports ElraDor.DS_HOTEL
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Win
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Namespace Singletons
Partial Public NotInheritable Class CheckInMovementsForm2

    ''' <summary>
    ''' All handlers are attached here, once per instance, after InitializeComponent has created the
    ''' controls they hang on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The load handler takes a plain EventArgs, so the same method can be attached to Load
        ' here and, below, to ItemClick and SelectedPageChanged, whose argument types derive from
        ' EventArgs. Load itself fires only once, before the form is first shown.
        AddHandler Me.Load, AddressOf CheckInMovementsForm2_Load
        ' Each grid double-click, and the dock panel click, reuses the handler of a toolbar
        ' button, so both ways of starting an action behave the same.
        AddHandler GridView1.DoubleClick, AddressOf BarButtonItem5_ItemClick
        ' The load handler also serves as the refresh action. It runs on load, on this button and
        ' on every tab change, so it must tolerate being run again and again.
        AddHandler BarButtonItem1.ItemClick, AddressOf CheckInMovementsForm2_Load
        ' From here on, most toolbar buttons get the handler bearing their own number. The
        ' exceptions are button 1, which refreshes, and the grid and dock panel events that borrow
        ' a button's handler.
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' BarButtonItem5's handler is attached twice, here and to GridView1.DoubleClick. Its
        ' EventArgs parameter lets one method accept both the ribbon's ItemClickEventArgs and the
        ' grid's plain event arguments.
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        ' A page change reruns the full load with the same three tables, whatever page is now
        ' selected, so switching tabs costs as much as a refresh.
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf CheckInMovementsForm2_Load
        ' The BandedGridView1 and GridView4 double-clicks map to buttons 4 and 7, while GridView2
        ' and GridView3 map to 9 and 8. Changing a button's handler therefore changes what the
        ' matching grid does on double-click too.
        AddHandler BandedGridView1.DoubleClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        ' DockPanel1 raises Click as an ordinary control, not a bar item, yet reaches the same
        ' handler as BarButtonItem6.
        AddHandler DockPanel1.Click, AddressOf BarButtonItem6_ItemClick
        AddHandler GridView2.DoubleClick, AddressOf BarButtonItem9_ItemClick
        AddHandler GridView3.DoubleClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
        AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
        AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
        AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
        AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
        AddHandler GridView4.DoubleClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
    End Sub

    ''' <summary>
    ''' Being public and settable, these are meant to be assigned from outside the form. Until then
    ''' they hold 0, 0 and False.
    ''' </summary>
    Public Property IDCheckIn As Integer
    Public Property IDDocumento As Integer
    Public Property AllowSelectFacturado As Boolean

    ''' <summary>
    ''' F1 opens help, yet the key still goes to the base class, so its normal handling continues.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Only F1 is matched; every other key goes straight on to the base call.
        Select Case keyData
            Case Keys.F1
                ' Help is given the form instance rather than a key or a topic.
                HotKeysEngine.Help(Me)
        End Select
        ' The result is the base class's answer, so this override never itself reports F1 as
        ' consumed.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Because the refresh button and tab changes call this method too, sender may be the form, a
    ''' bar item or the tab control, and e may be any of their argument types. The body uses
    ''' neither.
    ''' </summary>
    Private Sub CheckInMovementsForm2_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' The form itself is passed along with the three DS_HOTEL members, so anything the call
        ' fills is reached through that form. The selected tab is not passed.
        CargarTablas(Me, DS_HOTEL.HOT_CheckInInfoMovimientos, DS_HOTEL.Relaciones, DS_HOTEL.HOT_CheckInInfo)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem28_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
