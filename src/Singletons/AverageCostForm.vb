' Shows the CosteoPromedio table by refilling the Reportes.CosteoPromedio data table from SQL
' Server. Loading the form and the second bar button reload unconditionally. The first bar button
' and the timer tick go through Refrescar, which reloads only when _Recargar was set when the form
' was created. Each reload clears the table before filling, so rows are replaced rather than
' added.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
Partial Public NotInheritable Class AverageCostForm

    ''' <summary>
    ''' Groups an array of IDs with a column name and a grid view; nothing in this form creates or
    ''' reads one.
    ''' </summary>
    Public NotInheritable Class RecordSelection
        Public Property IDs As Integer()
        Public Property ColumnaID As String
        Public Property GridView As GridView

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' Evaluated once per form instance: a nonzero constant enables reloads from the timer and the
    ''' first button, and zero turns both into no-ops.
    ''' </summary>
    Dim _Recargar As Boolean = PrimaryResource.GetConstant(90576) <> 0
    Dim ValueRecargarID As String = ""

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf Cargar
        AddHandler BarButtonItem1.ItemClick, AddressOf Refrescar
        AddHandler BarButtonItem2.ItemClick, AddressOf Cargar
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        ' Timer ticks share the Refrescar path, so periodic reloads obey the same _Recargar switch
        ' as the manual refresh button.
        AddHandler Timer1.Tick, AddressOf Refrescar
    End Sub

    Private Sub Cargar(ByVal sender As Object, ByVal e As EventArgs)
        ' The table the grid shows is read again; a missing server shows its error in the caption.
        Try
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM CosteoPromedio", My.Settings.ValleNexConnectionString)
                ' Fill adds to the rows the table already holds, so clearing first keeps a reload
                ' from repeating rows.
                Reportes.CosteoPromedio.Clear()
                Adaptador.Fill(Reportes.CosteoPromedio)
            End Using
        Catch ex As SqlClient.SqlException
            ' Only SqlException is caught; a failure during Fill leaves the table already cleared
            ' and therefore empty.
            Me.Text = ex.Message
        End Try
    End Sub

    Private Sub Refrescar(ByVal sender As Object, ByVal e As EventArgs)
        If _Recargar Then Cargar(sender, e)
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

End Class
End Namespace
