Namespace Singletons
''' <summary>
''' Ribbon pop-up that lists stamped payroll receipts in a grid.
''' </summary>
Public NotInheritable Class StampedPayrollForm

    Public Property IDNomina As Integer

    ''' <summary>
    ''' Only the constructor assigns this flag, so it keeps the same value for the life of the form.
    ''' </summary>
    Private isLayoutMenu As Boolean

    Public Sub New()
        ' This runs before InitializeComponent, so it takes effect before any designer-created
        ' control or bar item exists.
        ScreenSettings.SetIDNomina(Me, PrimaryResource.GetConstant(1288352))
        ' Any nonzero constant makes the flag True; only zero gives False.
        isLayoutMenu = PrimaryResource.GetConstant(1288356) <> 0

        InitializeComponent()

        ' Wired only after InitializeComponent, because the bar items are Nothing until it creates
        ' them and AddHandler would then throw.
        AddHandler MyBase.FormClosing, AddressOf StampedPayrollForm_FormClosing
        AddHandler MyBase.Shown, AddressOf StampedPayrollForm_Shown
        ' Each of the eleven bar buttons gets its own handler, so adding a button needs both a new
        ' handler and a matching AddHandler line placed after InitializeComponent.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
    End Sub

    ''' <summary>
    ''' Dialog keys pass through this override at form level, so the help key is checked no matter
    ''' which child control has focus.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            ' keyData carries modifier flags, so the pressed key must equal the constant exactly;
            ' the same key pressed with Shift, Ctrl or Alt gives a different Keys value and skips
            ' this case.
            Case PrimaryResource.GetConstant(1287788)
                ScreenHelp.OpenHelp(Me)
        End Select
        ' Help does not consume the key: it still falls through to the base handling, so the
        ' dialog's default key behaviour keeps working.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub StampedPayrollForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub StampedPayrollForm_Shown(ByVal sender As Object, ByVal e As EventArgs)
        ' WinForms raises Shown only the first time the form is displayed, so the tables are
        ' loaded once per form instance, after the window is already visible.
        CargarTablas(Me, SYSAVIA_RRHH2.TimbradoX)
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

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
