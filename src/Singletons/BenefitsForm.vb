Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraEditors.Controls

Namespace Singletons
''' <summary>
''' Keeps a form's state: two named DataTables, each with a BindingSource beside it, a public
''' CurrentRow property that callers can set, and an editing flag fixed when the form is built. The
''' constructor first runs the designer's InitializeComponent and then attaches handlers for clicks
''' on bar buttons, for key presses and embedded-button presses on TextEdit1, and for Timer1 ticks.
''' </summary>
Public NotInheritable Class BenefitsForm
    Private _moduleName As String = "Facturación"
    ''' <summary>
    ''' Public and settable from outside, so callers pick the DataRow the form works on; it stays
    ''' Nothing until assigned.
    ''' </summary>
    Public Property CurrentRow As System.Data.DataRow
    Private _benefitsTable As New DataTable("MB_RRHH_Prestaciones")
    Private _bonusLogTable As New DataTable("MB_RRHH_LogManualBonos")
    ''' <summary>
    ''' A BindingSource starts with no DataSource, so controls bound to it show no rows until one is
    ''' assigned.
    ''' </summary>
    Private _benefitsBindingSource As New BindingSource
    Private _bonusLogBindingSource As New BindingSource
    ''' <summary>
    ''' Read once when the form is constructed; any nonzero constant turns editing on.
    ''' </summary>
    Private _isEditing As Boolean = PrimaryResource.GetConstant(1245460) <> 0

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' These must follow InitializeComponent, which creates the controls; before it they are
        ' Nothing and AddHandler would throw.
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler TextEdit1.KeyDown, AddressOf TextEdit1_KeyDown
        AddHandler TextEdit1.ButtonClick, AddressOf TextEdit1_ButtonClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    ''' <summary>
    ''' Raised when a button embedded in TextEdit1 is pressed; e.Button identifies which one.
    ''' </summary>
    Private Sub TextEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
