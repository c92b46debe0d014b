Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
''' <summary>
''' Shows the DS_HOTEL agency, agency-plan and plan tables in DevExpress views and exposes the row
''' focused in GridView1 through drSelected.
''' </summary>
Public NotInheritable Class AgencyPlansForm

    Public Sub New()
        InitializeComponent()
        ' Handlers attach only after InitializeComponent, because the controls are Nothing before
        ' it. A Handles clause on any of these methods would make it run twice.
        AddHandler Me.FormClosing, AddressOf AgencyPlansForm_FormClosing
        AddHandler Me.Load, AddressOf AgencyPlansForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' Only focus changes in GridView1 update drSelected, and GridView2 is wired for row
        ' validation alone.
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler RepositoryItemButtonEdit1.ButtonPressed, AddressOf RepositoryItemButtonEdit1_ButtonPressed
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' The handler takes a plain EventArgs, which Visual Basic's relaxed delegate conversion
        ' accepts because the grid's row-validation arguments derive from EventArgs; it therefore
        ' cannot reach row-specific members such as Valid without a cast.
        AddHandler GridView2.ValidateRow, AddressOf GridView2_ValidateRow
        AddHandler RepositoryItemLookUpEdit2.ButtonPressed, AddressOf RepositoryItemLookUpEdit2_ButtonPressed
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
    End Sub

    ''' <summary>
    ''' Stays Nothing until assigned, so callers must check for Nothing before reading it.
    ''' </summary>
    Public Property drSelected As DataRow

    ''' <summary>
    ''' The handler leaves e.Cancel untouched, so closing always proceeds.
    ''' </summary>
    Private Sub AgencyPlansForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Hands the form and three DS_HOTEL tables to CargarTablas in one call when the form loads,
    ''' after the constructor has attached every handler.
    ''' </summary>
    Private Sub AgencyPlansForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargarTablas(Me, DS_HOTEL.HOT_Agencias, DS_HOTEL.HOT_Agencias_Planes, DS_HOTEL.HOT_Planes)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        ' GetFocusedDataRow returns Nothing when the focused row is a group row or the grid is
        ' empty, so drSelected can go back to Nothing even after a row was chosen.
        drSelected = GridView1.GetFocusedDataRow()
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit2_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
