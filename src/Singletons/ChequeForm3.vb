Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.DXErrorProvider

Namespace Singletons
Partial Public Class ChequeForm3

    ''' <summary>
    ''' Loads the data behind this form in the background. When the form loads, CargaAsync reads
    ''' four whole tables on a worker thread, and on completion SYSAVIA merges them back on the UI
    ''' thread, where the bound controls can see them. The public properties hold values that
    ''' callers set; several of them take their defaults from resource constants. The reference
    ''' changes only together with its caption through SetReference. Dialog keys pass a help check
    ''' before going on to RouteKey.
    ''' </summary>
    Private _reference As String = ""
    Public Property _NumSuc As String = ""
    Public Property _ClienteName As String = ""
    ''' <summary>
    ''' This default, and those of ShouldFirmar, _ImporteTotalOverride and _IDCliente, is read from
    ''' a resource constant once per instance while the object is being built, before the
    ''' constructor body runs.
    ''' </summary>
    Public Property _ImporteTotal As Double = PrimaryResource.GetDoubleConstant(1817248)
    Public Property EmailCliente As String = ""
    ''' <summary>
    ''' True whenever the resource constant is nonzero.
    ''' </summary>
    Public Property ShouldFirmar As Boolean = PrimaryResource.GetConstant(1817256) <> 0
    Public Property _ImporteTotalOverride As Double = PrimaryResource.GetDoubleConstant(1817260)
    ''' <summary>
    ''' Its default is a resource string, also fetched once per instance during construction.
    ''' </summary>
    Public Property _TiposPolizas As String = SecondaryResource.GetString2(2863815)
    Public Property _Concepto As String = ""
    Public Property _IDCliente As Integer = PrimaryResource.GetConstant(1817268)
    ''' <summary>
    ''' It has no initializer, so it stays Nothing until a caller assigns it.
    ''' </summary>
    Public Property SPEIInfo As ChequeRequest.SpeiTransfer

    ''' <summary>
    ''' InitializeComponent has to come first, because it creates the controls, the binding source
    ''' and the worker that the following lines attach handlers to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        FormEvents.AttachLoad(Me, New EventHandler(AddressOf OnFormEvent1))
        FormEvents.AttachShown(Me, New EventHandler(AddressOf OnFormEvent2))
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        FormEvents.AttachCurrentChanged(CHEQUESBindingSource, New EventHandler(AddressOf CHEQUESBindingSource_Changed))
        FormEvents.AttachEditValueChanged(FechaDateEdit, New EventHandler(AddressOf FechaDateEdit_Changed))
        FormEvents.AttachEditValueChanged(TipoMovimientoLookUpEdit, New EventHandler(AddressOf TipoMovimientoLookUpEdit_Changed))
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.ProgressChanged, AddressOf CargaAsync_ProgressChanged
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
    End Sub

    Public Function GetReference() As String
        Return _reference
    End Function

    ''' <summary>
    ''' Always set the reference through this method rather than the field, so the window caption,
    ''' which is a resource string followed by the reference, stays in step.
    ''' </summary>
    Public Sub SetReference(ByVal value As String)
        _reference = value
        Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), TextJoin.Concat(SecondaryResource.GetString2(3655199), _reference))
    End Sub

    ''' <summary>
    ''' keyData carries modifier bits along with the key code, so a modified press never equals the
    ''' constant. A match opens help and still falls through to RouteKey; it is not consumed here.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' The whole keyData value, modifier bits included, is compared as an integer with the
        ' resource constant.
        If CInt(keyData) = PrimaryResource.GetConstant(1816460) Then
            ScreenHelp.OpenHelp(Me)
        End If
        ' The value RouteKey returns tells the framework whether the key was handled.
        Return BaseMethodCaller.RouteKey(Me, keyData)
    End Function

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        Dim Datos As New DataSet()
        ' One connection serves all four adapters. Fill opens it when it is closed and closes it
        ' again afterwards, so each table gets its own open and close.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            ' Each name becomes a DataTable of the same name in Datos. An exception from any Fill
            ' ends the loop and reaches RunWorkerCompleted as e.Error, with no result set.
            For Each Tabla In {"CHEQUES", "ListadoPagos", "TiposMovimiento", "Bancos"}
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        e.Result = Datos
    End Sub

    Private Sub CargaAsync_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub CargaAsync_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' This check must come before any use of e.Result, which throws when the work failed. On
        ' failure the window text shows the message, and SYSAVIA keeps whatever it already held.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite the values of rows with matching
        ' keys, including unsaved edits. Tables and columns that are missing from SYSAVIA's schema
        ' are dropped rather than added.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub OnFormEvent1(ByVal sender As Object, ByVal e As EventArgs)
        ' Starting the read on Load lets the window appear while the tables load. RunWorkerAsync
        ' throws if the worker is still busy from an earlier start.
        CargaAsync.RunWorkerAsync()
    End Sub

    Private Sub OnFormEvent2(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CHEQUESBindingSource_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub FechaDateEdit_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub TipoMovimientoLookUpEdit_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
