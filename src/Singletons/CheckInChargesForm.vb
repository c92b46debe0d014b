' Defines a form that carries check-in, room and check-in-room identifiers, a charge-made flag and
' a DataSet of charges made, all readable and replaceable through properties. Its constructor
' attaches the toolbar, grid button, product editor, button and amount editor events to private
' handlers, and it intercepts one dialog key to open help.
Namespace Singletons
Public NotInheritable Class CheckInChargesForm

#Region "Constructores"
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' These AddHandler calls must stay after InitializeComponent, which sets up the controls
        ' they reference.
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler IDProductoEdit.EditValueChanged, AddressOf IDProductoEdit_EditValueChanged
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        ' CantidadEdit, TotalEdit and PropinaEdit all feed the same Importes_EditValueChanged
        ' handler, so a change in any of the three editors raises one shared routine.
        AddHandler CantidadEdit.EditValueChanged, AddressOf Importes_EditValueChanged
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler TotalEdit.EditValueChanged, AddressOf Importes_EditValueChanged
        AddHandler PropinaEdit.EditValueChanged, AddressOf Importes_EditValueChanged

    End Sub

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' The initial values of the three identifiers come from GetConstant lookups rather than
    ''' literals; a caller can overwrite them through the properties before showing the form.
    ''' </summary>
    Private _IDCheckIn As Integer = PrimaryResource.GetConstant(890276)
    Property IDCheckIn() As Integer
        Get
            Return _IDCheckIn
        End Get
        Set(ByVal value As Integer)
            _IDCheckIn = value
        End Set
    End Property
    Private _IDRoom As Integer = PrimaryResource.GetConstant(890280)
    Property IDRoom() As Integer
        Get
            Return _IDRoom
        End Get
        Set(ByVal value As Integer)
            _IDRoom = value
        End Set
    End Property
    Private _IDCheckInRoom As Integer = PrimaryResource.GetConstant(890284)
    Property IDCheckInRoom() As Integer
        Get
            Return _IDCheckInRoom
        End Get
        Set(ByVal value As Integer)
            _IDCheckInRoom = value
        End Set
    End Property
    ''' <summary>
    ''' The flag starts True whenever the looked-up constant is nonzero and False only when it is
    ''' zero.
    ''' </summary>
    Private _IsCargoEfectuado As Boolean = PrimaryResource.GetConstant(890288) <> 0
    Property IsCargoEfectuado() As Boolean
        Get
            Return _IsCargoEfectuado
        End Get
        Set(ByVal value As Boolean)
            _IsCargoEfectuado = value
        End Set
    End Property
    ''' <summary>
    ''' The DataSet starts empty rather than Nothing, so reading CargosHechosDS never returns
    ''' Nothing unless a caller assigns it; the setter swaps in the caller's reference.
    ''' </summary>
    Private _CargosHechosDS As DataSet = New DataSet
    Property CargosHechosDS() As DataSet
        Get
            Return _CargosHechosDS
        End Get
        Set(ByVal value As DataSet)
            _CargosHechosDS = value
        End Set
    End Property


    ''' <summary>
    ''' When the pressed key equals the key code from GetConstant, help for this form opens first.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case (keyData)
            Case CType(PrimaryResource.GetConstant(889808), Keys) : ScreenHelp.OpenHelp(Me)
        End Select
        ' The help key still goes on to the base handler, since True is never returned here.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub IDProductoEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' This one routine runs for changes in all three amount editors wired in the constructor.
    ''' </summary>
    Private Sub Importes_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
