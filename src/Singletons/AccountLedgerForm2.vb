' Ribbon form that keeps the TELLAZA dataset's CUENTAS2 table in step with the database, reloading
' it when the form loads and when BarButtonItem3 is clicked. BarButtonItem4 and clicks on
' TreeList1 both route to ShowDetail.
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Namespace Singletons
Public Class AccountLedgerForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Public Property Ejer As Integer = PrimaryResource.GetConstant(615404)
    Public Property Mes As Integer = PrimaryResource.GetConstant(615408)
    Public Property Subcuenta As String = ""
    ''' <summary>
    ''' True when the looked-up constant is any nonzero value.
    ''' </summary>
    Public Property IsSATView As Boolean = PrimaryResource.GetConstant(615412) <> 0

    Public Sub New()
        InitializeComponent()
        ' RefreshData and ShowDetail take plain EventArgs so that one handler can serve both form
        ' or tree events and ribbon ItemClick events.
        AddHandler Me.Load, AddressOf RefreshData
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf RefreshData
        AddHandler BarButtonItem4.ItemClick, AddressOf ShowDetail
        AddHandler TreeList1.Click, AddressOf ShowDetail
    End Sub

    Private Sub RefreshData(ByVal sender As Object, ByVal e As EventArgs)
        ' The table the grid shows is read again; a missing server shows its error in the caption.
        Try
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM CUENTAS2", My.Settings.ValleNexConnectionString)
                ' Clearing first stops each refresh from adding the rows again on top of the ones
                ' already loaded.
                TELLAZA.CUENTAS2.Clear()
                Adaptador.Fill(TELLAZA.CUENTAS2)
            End Using
        Catch ex As SqlClient.SqlException
            ' Only SqlException is caught here; a failure inside Fill leaves the table already
            ' cleared.
            Me.Text = ex.Message
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ShowDetail(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
