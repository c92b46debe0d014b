Namespace Singletons
''' <summary>
''' Holds the document key and the supplier, amount, concept and client values as properties. On
''' Load, a BackgroundWorker reads four tables that are then merged into SYSAVIA on the UI thread.
''' </summary>
Public NotInheritable Class ChequeForm
    Private documentKey As String = ""
    Private documentRow As DataRow
    Private numSucValue, rfcProveedorValue, proveedorNameValue As String
    Private importeTotalValue As Double
    Private conceptoValue As String
    Private clienteRow As DataRow
    ''' <summary>
    ''' Built in the constructor from the form itself, so it refers to this instance for the form's
    ''' whole lifetime.
    ''' </summary>
    Dim printProcedure As FormContext


    ''' <summary>
    ''' The ScreenSettings, FormTagSetter and FormContext calls run before InitializeComponent, so
    ''' they act on the form before its designer controls exist. Event wiring has to come after
    ''' InitializeComponent because the designer creates BarButtonItem1 through BarButtonItem8,
    ''' CHEQUESBindingSource and CargaAsync there, and subscribing earlier would hit Nothing.
    ''' </summary>
    Sub New()
        ScreenSettings.SetNumSuc(Me, "")
        ScreenSettings.SetRFCProveedor(Me, "")
        FormTagSetter.Apply(Me, "")
        ScreenSettings.SetImporteTotal(Me, PrimaryResource.GetValue(1477008))
        ScreenSettings.SetConcepto(Me, "")
        ScreenSettings.SetDrCliente(Me, SharedRow.CachedRow)
        printProcedure = New FormContext(Me)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        AddHandler Me.FormClosing, AddressOf ChequeForm_FormClosing
        AddHandler Me.Load, AddressOf ChequeForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler CHEQUESBindingSource.CurrentChanged, AddressOf CHEQUESBindingSource_CurrentChanged
        AddHandler CHEQUESBindingSource.PositionChanged, AddressOf CHEQUESBindingSource_PositionChanged
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.ProgressChanged, AddressOf CargaAsync_ProgressChanged
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
    End Sub

    ''' <summary>
    ''' drDocumento and the underscore-prefixed properties below only store and return their backing
    ''' fields. Setting them does no validation and does not refresh the screen.
    ''' </summary>
    Public Property drDocumento As DataRow
        Get
            Return documentRow
        End Get
        Set(value As DataRow)
            documentRow = value
        End Set
    End Property

    Public Function GetDocumentKey() As String
        Return documentKey
    End Function

    ''' <summary>
    ''' Kept as a method pair rather than a property so that storing the key also rewrites the bar
    ''' caption. The caption is the resource text followed directly by the key, so a key of "123"
    ''' produces that text with "123" appended.
    ''' </summary>
    Public Sub SetDocumentKey(value As String)
        documentKey = value
        Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), TextJoin.Concat(SecondaryResource.GetString2(3655199), documentKey))
    End Sub

    Public Property _NumSuc As String
        Get
            Return numSucValue
        End Get

        Set(ByVal value As String)
            numSucValue = value
        End Set

    End Property

    Public Property _RFCProveedor As String
        Get
            Return rfcProveedorValue
        End Get

        Set(ByVal value As String)
            rfcProveedorValue = value
        End Set

    End Property

    Public Property _ProveedorName As String
        Get
            Return proveedorNameValue
        End Get

        Set(ByVal value As String)
            proveedorNameValue = value
        End Set

    End Property

    Public Property _ImporteTotal As Double
        Get
            Return importeTotalValue
        End Get

        Set(ByVal value As Double)
            importeTotalValue = value
        End Set

    End Property

    Public Property _Concepto As String
        Get
            Return conceptoValue
        End Get

        Set(ByVal value As String)
            conceptoValue = value
        End Set

    End Property


    Public Property drCliente As DataRow
        Get
            Return clienteRow
        End Get
        Set(value As DataRow)
            clienteRow = value
        End Set
    End Property

    ''' <summary>
    ''' CInt(keyData) includes the modifier bits, so a modified key such as Shift plus the key does
    ''' not equal a plain-key constant and will not open help.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean

        Select Case CInt(keyData)

            Case PrimaryResource.GetConstant(1476412) : ScreenHelp.OpenHelp(Me)


        End Select

        ' The base call runs whether or not help was opened, so the key still gets normal
        ' dialog-key processing and its result is returned.
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub ChequeForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub ChequeForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Starts loading when the form first loads, so data arrives after the form is already
        ' visible and does not block it.
        CargaAsync.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub CHEQUESBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CHEQUESBindingSource_PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and SYSAVIA takes them in RunWorkerCompleted.
        Dim Datos As New DataSet()
        ' One connection serves all four adapters. Fill opens a closed connection and closes it
        ' again, so each table is read in its own open/close cycle.
        Using Conexion As New SqlClient.SqlConnection(My.Settings.ValleNexConnectionString)
            For Each Tabla In {"CHEQUES", "ListadoPagos", "TiposMovimiento", "Bancos"}
                Using Adaptador As New SqlClient.SqlDataAdapter("SELECT * FROM " & Tabla, Conexion)
                    ' Each Fill adds a table named after its source to Datos, ready for Merge to
                    ' match by name.
                    Adaptador.Fill(Datos, Tabla)
                End Using
            Next
        End Using
        ' An exception from any Fill escapes DoWork and reaches RunWorkerCompleted as e.Error
        ' instead of a result.
        e.Result = Datos
    End Sub

    Private Sub CargaAsync_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub CargaAsync_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' This check has to come first, because reading e.Result when Error is set throws. On
        ' failure the message replaces the window title and SYSAVIA keeps whatever it held before.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming values overwrite rows that share a primary key.
        ' MissingSchemaAction.Ignore drops tables and columns that SYSAVIA's schema lacks instead
        ' of adding them. This handler runs on the UI thread, so bound controls update on the
        ' thread that owns them.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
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

End Class
End Namespace
