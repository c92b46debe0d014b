Namespace Singletons
Public NotInheritable Class BankBalancesForm
    ''' <summary>
    ''' Holds the DataRow object passed to SetCurrentRow itself, not a copy, so edits made through
    ''' the caller's reference and through GetCurrentRow reach the same row.
    ''' </summary>
    Dim MyRow As DataRow
    ''' <summary>
    ''' Read once when the form is built and passed to Librerias.BarButtonState whenever
    ''' SetIsEditing receives True.
    ''' </summary>
    Dim swConsulta As String = Librerias.ObtieneMensaje(67803)
    ''' <summary>
    ''' A nonzero constant starts this flag as true, so GetIsEditing can report true before
    ''' SetIsEditing is ever called.
    ''' </summary>
    Dim swGlobal_EsUnaBase As Boolean = PrimaryResource.GetConstant(1481264) <> 0

    ''' <summary>
    ''' Both field initializers above run before this body, so swConsulta and the editing flag are
    ''' already set before InitializeComponent creates any control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' These handlers are attached after InitializeComponent so the controls exist; adding a
        ' Handles clause too would run each handler twice.
        AddHandler RibbonControl.Click, AddressOf RibbonControl_Click
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        ' BarButtonItem4 and BarButtonItem5 are wired to ver and getnew, so renaming those methods
        ' means updating these two lines.
        AddHandler BarButtonItem4.ItemClick, AddressOf ver
        AddHandler BarButtonItem5.ItemClick, AddressOf getnew
        AddHandler TextEdit1.TextChanged, AddressOf TextEdit1_TextChanged
        AddHandler TextEdit1.ButtonPressed, AddressOf TextEdit1_ButtonPressed
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
    End Sub

    ''' <summary>
    ''' Returns Nothing until SetCurrentRow has been called.
    ''' </summary>
    Public Function GetCurrentRow() As DataRow
        Return MyRow
    End Function

    ''' <summary>
    ''' Passing Nothing clears the stored row, and GetCurrentRow then returns Nothing again.
    ''' </summary>
    Public Sub SetCurrentRow(ByVal value As DataRow)
        MyRow = value
    End Sub

    Public Function GetIsEditing() As Boolean
        Return swGlobal_EsUnaBase
    End Function

    ''' <summary>
    ''' The flag is stored before the bar buttons are updated, and there is no check for an
    ''' unchanged value, so every call runs BarButtonState again.
    ''' </summary>
    Public Sub SetIsEditing(ByVal value As Boolean)
        swGlobal_EsUnaBase = value
        If value = True Then
            Librerias.BarButtonState(Me, swConsulta, True)
        Else
            ' False switches from swConsulta to the literal "All"; both branches pass True as the
            ' third argument.
            Librerias.BarButtonState(Me, "All", True)
        End If
    End Sub

    Private Sub RibbonControl_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, so code added here must not touch
    ''' the form's controls directly; RunWorkerCompleted is the place for that.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ver(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub getnew(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' TextChanged is raised on every change to TextEdit1's text, including changes made from code.
    ''' </summary>
    Private Sub TextEdit1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TextEdit1_ButtonPressed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Every handler in this class is connected only through an AddHandler line in New, so deleting
    ''' that line disconnects it without any compile error.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
