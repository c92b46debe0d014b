Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports System.Math

Namespace Singletons
Public Class ChequePaymentForm
    ''' <summary>
    ''' Members start at 1, so an unassigned SectionKind (0) matches none of them.
    ''' </summary>
    Public Enum SectionKind As Integer
        Option1 = 1
        Option2 = 2
        Option3 = 3
        Option4 = 4
        Option5 = 5
        Option6 = 6
    End Enum

    ''' <summary>
    ''' Each AddHandler links one control event to the matching private handler below. Load fires
    ''' later, just before the form is first shown, so it runs after every handler here is attached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the controls do not exist
        ' before it runs.
        AddHandler Me.Load, AddressOf ChequePaymentForm_Load
        AddHandler RibbonControl.Click, AddressOf RibbonControl_Click
        AddHandler GridView1.RowUpdated, AddressOf GridView1_RowUpdated
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler TipoMovimientoLookUpEdit.EditValueChanged, AddressOf TipoMovimientoLookUpEdit_EditValueChanged
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        ' Handlers on a repository item apply to every grid cell editor created from it, so this
        ' one subscription covers all rows in the columns that use this editor.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler RepositoryItemButtonEdit2.ButtonClick, AddressOf RepositoryItemButtonEdit2_ButtonClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
    End Sub

    ''' <summary>
    ''' These defaults are read from the resources on every construction.
    ''' </summary>
    Public Property IDCliente As Integer = PrimaryResource.GetConstant(578380)
    ''' <summary>
    ''' Like IDCliente, these initial values come from PrimaryResource constants; a caller that
    ''' assigns a property after construction replaces the resource value.
    ''' </summary>
    Public Property IDCheckIn As Integer = PrimaryResource.GetConstant(578384)
    Public Property IDCuenta As Integer = PrimaryResource.GetConstant(578388)
    Public Property RFC As String = ""
    ''' <summary>
    ''' ReadChequeId does not read this property but asks ScreenMembers, so the two can disagree
    ''' after a direct assignment here.
    ''' </summary>
    Public Property _IDCheque As Integer = PrimaryResource.GetConstant(578392)
    ''' <summary>
    ''' CType does not check the enum range, so a constant outside 1 to 6 leaves _Seccion holding a
    ''' value with no named member.
    ''' </summary>
    Public Property _Seccion As SectionKind = CType(PrimaryResource.GetConstant(578396), SectionKind)
    ''' <summary>
    ''' Unlike the numeric defaults, this string comes from SecondaryResource.GetString2.
    ''' </summary>
    Public Property LayoutName As String = SecondaryResource.GetString2(1516182)
    Public Property FormaPago As String = ""
    ''' <summary>
    ''' The only floating-point default, read through GetDoubleConstant rather than GetConstant.
    ''' </summary>
    Public Property ImporteCobrado As Double = PrimaryResource.GetDoubleConstant(578400)

    ''' <summary>
    ''' Setting _IDCheque directly skips the second, formatted assignment made here.
    ''' </summary>
    Public Sub ApplyChequeId(ByVal value As Integer)
        _IDCheque = value
        ' The caption joins a resource string with the id, so ApplyChequeId(42) shows that string
        ' followed by 42 in the status element that ScreenMembers returns for this form.
        Captions.SetCaption(ScreenMembers.GetStatus(Me), TextJoin.Concat(SecondaryResource.GetString2(1513243), value))
    End Sub

    ''' <summary>
    ''' Goes through ScreenMembers.GetIDCheque for this form instead of returning _IDCheque, so a
    ''' value stored only in the property is not what comes back.
    ''' </summary>
    Public Function ReadChequeId() As Integer
        Return ScreenMembers.GetIDCheque(Me)
    End Function

    ''' <summary>
    ''' These two integers are also read from PrimaryResource once per instance, when the form is
    ''' constructed.
    ''' </summary>
    Public Property _DefaultNumSuc As Integer = PrimaryResource.GetConstant(578408)
    Public Property _MontoValidarCamposTarjeta As Integer = PrimaryResource.GetConstant(578412)
    Public Property ValidarAutorizadoTiposDocumentos As String = ""

    ''' <summary>
    ''' Escape closes the form but still falls through to the base call, so every other dialog key
    ''' keeps its normal handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            ' Close raises FormClosing, whose handlers may cancel it; either way the key is then
            ' passed on to the base class.
            Case Keys.Escape : Me.Close()
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function
    ''' <summary>
    ''' Has no initializer, so it stays Nothing until a caller assigns it.
    ''' </summary>
    Public Property Localizer As FormLocalizer

    ''' <summary>
    ''' Attached in the constructor; runs once, before the form is first displayed.
    ''' </summary>
    Private Sub ChequePaymentForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RibbonControl_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Bar item handlers receive ItemClickEventArgs, whose Item property tells which bar item was
    ''' clicked.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Raised whenever the look-up's edit value changes, including changes made from code and not
    ''' only picks made by the user.
    ''' </summary>
    Private Sub TipoMovimientoLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit2_ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Last of the bar button handlers wired in the constructor; BarButtonItem6 and BarButtonItem8
    ''' get no handler there.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
