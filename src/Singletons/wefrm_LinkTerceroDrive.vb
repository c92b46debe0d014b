Namespace Singletons
Public Class wefrm_LinkTerceroDrive
    ''' <summary>
    ''' Zero means no client is set. BarButtonItem1 skips its refresh while the value stays 0, so
    ''' callers must assign a client ID before that button does anything.
    ''' </summary>
    Public Property _IDCliente As Integer = 0

    ''' <summary>
    ''' InitializeComponent runs first so that GridView1 and the bar items exist before any Load or
    ''' ItemClick handler uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub wefrm_LinkTerceroDrive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        Try
            ' Example: if _IDCliente keeps its default of 0, a click does nothing; if it is 15,
            ' the grid view refreshes.
            If Not _IDCliente = 0 Then
                ' RefreshData re-reads the data source that is already bound to the view; it does
                ' not change which source is bound.
                GridView1.RefreshData()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
End Namespace
