Namespace Singletons
''' <summary>
''' A form that runs one refresh routine, RefrescarDatos, when it loads, when it is closing and when
''' the second bar button is clicked, and sends the first, third and fourth bar buttons to their own
''' click handlers. Pressing Escape anywhere on it closes it.
''' </summary>
Public NotInheritable Class PackageGroupsForm

    Public Sub New()
        InitializeComponent()
        ' Wired after InitializeComponent, since the bar items exist only once it has run.
        AddHandler Me.FormClosing, AddressOf RefrescarDatos
        ' Load and FormClosing share RefrescarDatos, so the same routine runs when the form opens
        ' and again as it closes.
        AddHandler Me.Load, AddressOf RefrescarDatos
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' RefrescarDatos takes a plain EventArgs, so one routine can also answer a bar ItemClick,
        ' whose ItemClickEventArgs derives from EventArgs.
        AddHandler BarButtonItem2.ItemClick, AddressOf RefrescarDatos
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
    End Sub

    Public Property IDGrupo As Double
    Public Property drPaqueteSelected As DataRow
    ''' <summary>
    ''' ProcessDialogKey runs before the focused control handles the key, so Escape closes the form
    ''' whichever control has focus.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                Me.Close()
        End Select
        ' Escape still reaches the base handler after Close instead of being swallowed.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub RefrescarDatos(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
