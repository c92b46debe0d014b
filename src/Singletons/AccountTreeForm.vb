' The form keeps a year value, seeded from a resource constant, and a flag derived from another
' constant. Setting the year also rewrites the ribbon caption. On load it refills the CUENTAS2
' table of the SYSAVIA dataset from the database. The constructor attaches the load, tree cell,
' lookup button and five bar-button handlers after the designer controls exist.
Namespace Singletons
Partial Public NotInheritable Class AccountTreeForm

    ''' <summary>
    ''' True exactly when the resource constant is nonzero, so any nonzero value counts as on.
    ''' </summary>
    Private fszSYSAVIA As Boolean = PrimaryResource.GetConstant(1486300) <> 0
    ''' <summary>
    ''' Starts from a resource constant; the ribbon caption is not set from this initial value, only
    ''' through SetSelectedYear.
    ''' </summary>
    Private pnEjer As Integer = PrimaryResource.GetConstant(1486304)
    ''' <summary>
    ''' Twenty-five entries, each fetched from the secondary resource when the form instance is
    ''' created.
    ''' </summary>
    Private aTAbla() As String = {SecondaryResource.GetString2(1591266), SecondaryResource.GetString2(1234654), _
                SecondaryResource.GetString2(1234663), SecondaryResource.GetString2(1234672), _
                SecondaryResource.GetString2(1234681), SecondaryResource.GetString2(1234690), _
                SecondaryResource.GetString2(1234699), SecondaryResource.GetString2(1234708), _
                SecondaryResource.GetString2(1234717), SecondaryResource.GetString2(1234726), _
                SecondaryResource.GetString2(1234735), SecondaryResource.GetString2(1234746), _
                SecondaryResource.GetString2(1234757), SecondaryResource.GetString2(1590966), _
                SecondaryResource.GetString2(1590990), SecondaryResource.GetString2(1591014), _
                SecondaryResource.GetString2(1591038), SecondaryResource.GetString2(1591062), _
                SecondaryResource.GetString2(1591086), SecondaryResource.GetString2(1591110), _
                SecondaryResource.GetString2(1591134), SecondaryResource.GetString2(1591158), _
                SecondaryResource.GetString2(1591182), SecondaryResource.GetString2(1591210), _
                SecondaryResource.GetString2(1591238)}

    Public Sub New()
        InitializeComponent()
        ' Handlers are added only after InitializeComponent, because the controls they reference
        ' are created there.
        AddHandler Me.Load, AddressOf FrmPrincipal_Load
        AddHandler TreeList1.CellValueChanged, AddressOf TreeList1_CellValueChanged
        AddHandler RepositoryItemLookUpEdit1.ButtonPressed, AddressOf RepositoryItemLookUpEdit1_ButtonPressed
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

#Region "Propiedades"
    Public Function GetSelectedYear() As Integer
        Return pnEjer
    End Function

    Public Sub SetSelectedYear(ByVal Value As Integer)
        pnEjer = Value
        ' The year fills the format string's placeholder, so the caption changes each time the
        ' year is set, even to the same value.
        Me.Ribbon.ApplicationCaption = String.Format(SecondaryResource.GetString2(56079), pnEjer)
    End Sub
#End Region

    Private Sub FrmPrincipal_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' The table the grid shows is read again; a missing server shows its error in the caption.
        Try
            ' The adapter opens and closes the connection itself, so no explicit Open call is
            ' needed.
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM CUENTAS2", My.Settings.ValleNexConnectionString)
                ' Clearing first stops rows already in the table, including rows since removed
                ' from the database, from surviving the refill. Because it runs before Fill, a
                ' failed query leaves the table empty.
                SYSAVIA.CUENTAS2.Clear()
                Adaptador.Fill(SYSAVIA.CUENTAS2)
            End Using
        Catch ex As SqlClient.SqlException
            Me.Text = ex.Message
        End Try
    End Sub

    Private Sub TreeList1_CellValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RepositoryItemLookUpEdit1_ButtonPressed(ByVal sender As Object, ByVal e As EventArgs)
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

End Class
End Namespace
