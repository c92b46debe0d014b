' Keeps a date range, a selected room ID and status, and a view mode as plain read/write
' properties with no checks between them. When the form loads, it passes itself and
' DS_HOTEL.HOT_Rooms to CargarTablas.
Namespace Singletons
Public NotInheritable Class RoomBrowserForm
    ''' <summary>
    ''' Both dates start at construction time, each read from Now on its own.
    ''' </summary>
    Dim _Desde As Date = Now
    Dim _Hasta As Date = Now
    Dim _IDRoomSelected As Integer
    Dim _StatusHabitacionSelected As String = PrimaryResource.GetConstant(822540)

    Public Sub New()
        InitializeComponent()
        ' The handler is added after InitializeComponent, so CargarTablas runs only once the
        ' form's controls exist.
        AddHandler Me.Load, AddressOf RoomBrowserForm_Load
    End Sub

    Public Property Desde As Date
        Get
            Return _Desde
        End Get
        Set(ByVal value As Date)
            _Desde = value
        End Set
    End Property
    Public Property Hasta As Date
        Get
            Return _Hasta
        End Get
        Set(ByVal value As Date)
            _Hasta = value
        End Set
    End Property
    Public Property IDRoomSelected As Integer
        Get
            Return _IDRoomSelected
        End Get
        Set(ByVal value As Integer)
            _IDRoomSelected = value
        End Set
    End Property
    Public Property StatusHabitacionSelected As String
        Get
            Return _StatusHabitacionSelected
        End Get
        Set(ByVal value As String)
            _StatusHabitacionSelected = value
        End Set
    End Property

    Public Enum ViewMode As Integer
        Primary = 1
        Secondary = 2
    End Enum

    ''' <summary>
    ''' CType does not check that the constant is 1 or 2.
    ''' </summary>
    Public Property TipoVista As ViewMode = CType(PrimaryResource.GetConstant(822544), ViewMode)

    Private Sub RoomBrowserForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargarTablas(Me, DS_HOTEL.HOT_Rooms)
    End Sub

End Class
End Namespace
