' Dialog form, built on DevExpress editors and bar buttons, for capturing a customer or other
' third party. The constructor builds the designer controls first and only then subscribes the
' form's handlers, so each handler can rely on the controls existing. The three person-name
' editors share one handler that rebuilds the full-name editor whenever any part changes. Escape
' is intercepted during dialog-key processing to close the form. Integer settings and the flag
' showas1 get their initial values from PrimaryResource.GetConstant each time an instance is
' created, and a nested CustomerRecord type holds the name and address fields.
Namespace Singletons
''' <summary>
''' Pantalla auxiliar para capturar clientes
''' </summary>
Public NotInheritable Class CustomerForm

    ''' <summary>
    ''' Si el valor es 1 entonces capturamos el tipo de Tercero para clientes.
    ''' Si el valor es 2 entonces capturamos el tipo de Tercero para proveedores.
    ''' Si el valor es 3 entonces capturamos el tipo de Tercero para Vendedores.
    ''' </summary>
    Public Property _TipoTercero As Integer = PrimaryResource.GetConstant(87776)

    ''' <summary>
    ''' Like the other integer properties, this starts from PrimaryResource.GetConstant at
    ''' construction, so callers that need a specific value must set it after creating the form.
    ''' </summary>
    Public Property IDCliente As Integer = PrimaryResource.GetConstant(87780)
    ''' <summary>
    ''' 1 = Nuevo; 0 = Editar
    ''' </summary>
    Public Property TipoMovimiento As Integer = PrimaryResource.GetConstant(87784)

    ''' <summary>
    ''' Nothing by default, because the constructor does not create a record, so code that reads it
    ''' must allow for Nothing.
    ''' </summary>
    Public Property DataOnAdd As CustomerRecord

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' These subscriptions must follow InitializeComponent because it creates the editors and
        ' bar items they reference, and subscribing earlier would dereference Nothing.
        AddHandler Me.Load, AddressOf CustomerForm_Load
        AddHandler Me.FormClosing, AddressOf CustomerForm_FormClosing
        AddHandler Me.BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler Me.RFCTextEdit.EditValueChanged, AddressOf RFCTextEdit_EditValueChanged
        AddHandler Me.PF_NombreTextEdit.EditValueChanged, AddressOf PF_NombreTextEdit_EditValueChanged
        ' Both surname editors reuse the first-name handler, so editing any of the three parts
        ' rebuilds the full name.
        AddHandler Me.PF_ApellidoPaternoTextEdit.EditValueChanged, AddressOf PF_NombreTextEdit_EditValueChanged
        AddHandler Me.PF_ApellidoMaternoTextEdit.EditValueChanged, AddressOf PF_NombreTextEdit_EditValueChanged
        AddHandler Me.PrecioListaComboBoxEdit.Properties.ButtonClick, AddressOf PrecioListaComboBoxEdit_Properties_ButtonClick
        AddHandler Me.BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

    ''' <summary>
    ''' Evaluated once per instance during construction; any non-zero constant, including a negative
    ''' one, makes the flag True.
    ''' </summary>
    Dim showas1 As Boolean = PrimaryResource.GetConstant(87788) <> 0

    ''' <summary>
    ''' Escape closes the form, but the key is still passed to the base implementation and its
    ''' result is returned, so standard dialog-key handling continues for every key, Escape
    ''' included.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData
            Case Keys.Escape
                'cerrar el formulario
                Me.Close()

            Case Else
        End Select

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Plain data holder in which each string property has its own private backing field and the
    ''' setters do no validation.
    ''' </summary>
    Public NotInheritable Class CustomerRecord

        Public Property NombreCliente() As String
            Set(ByVal value As String)
                _NombreCliente = value
            End Set
            Get
                Return _NombreCliente
            End Get
        End Property
        Private _NombreCliente As String
        Public Property RFC() As String
            Set(ByVal value As String)
                _RFC = value
            End Set
            Get
                Return _RFC
            End Get
        End Property
        Private _RFC As String
        Public Property CodigoPostal() As String
            Set(ByVal value As String)
                _CodigoPostal = value
            End Set
            Get
                Return _CodigoPostal
            End Get
        End Property
        Private _CodigoPostal As String
        Public Property Calle() As String
            Set(ByVal value As String)
                _Calle = value
            End Set
            Get
                Return _Calle
            End Get
        End Property
        Private _Calle As String
        Public Property NumeroExterior() As String
            Set(ByVal value As String)
                _NumeroExterior = value
            End Set
            Get
                Return _NumeroExterior
            End Get
        End Property
        Private _NumeroExterior As String
        Public Property NumeroInterior() As String
            Set(ByVal value As String)
                _NumeroInterior = value
            End Set
            Get
                Return _NumeroInterior
            End Get
        End Property
        Private _NumeroInterior As String
        Public Property Estado() As String
            Set(ByVal value As String)
                _Estado = value
            End Set
            Get
                Return _Estado
            End Get
        End Property
        Private _Estado As String
        Public Property Colonia() As String
            Set(ByVal value As String)
                _Colonia = value
            End Set
            Get
                Return _Colonia
            End Get
        End Property
        Private _Colonia As String
        Public Property Pais() As String
            Set(ByVal value As String)
                _Pais = value
            End Set
            Get
                Return _Pais
            End Get
        End Property
        Private _Pais As String

        Public Property Tipo As Integer

        Public Property TipoTercero As String

        ''' <summary>
        ''' Every string field starts as an empty string rather than Nothing, while TipoTercero and
        ''' Tipo take their defaults from resource lookups.
        ''' </summary>
        Public Sub New()
            Me.NumeroExterior = ""
            Me.NumeroInterior = ""
            Me.CodigoPostal = ""
            Me.Calle = ""
            Me.RFC = ""
            Me.NombreCliente = ""
            Me.Estado = ""
            Me.Colonia = ""
            Me.Pais = ""
            Me.TipoTercero = SecondaryResource.GetString2(222395)
            Me.Tipo = PrimaryResource.GetConstant(1864220)
        End Sub
    End Class

    Private Sub CustomerForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub CustomerForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RFCTextEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Trim only strips the ends, so first name "Ana", an empty paternal surname and maternal
    ''' "Ruiz" give "Ana  Ruiz" with two inner spaces, while three empty parts give "".
    ''' </summary>
    Private Sub PF_NombreTextEdit_EditValueChanged(sender As Object, e As EventArgs)
        ' A person's name parts make up the partner's full name.
        NombreClienteTextEdit.EditValue = Trim(PF_NombreTextEdit.Text & " " & PF_ApellidoPaternoTextEdit.Text & " " & PF_ApellidoMaternoTextEdit.Text)
    End Sub

    Private Sub PrecioListaComboBoxEdit_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
