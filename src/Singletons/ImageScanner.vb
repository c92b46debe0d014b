' Holds the options for a scanning session: a ShowUI flag, the device list and the chosen index,
' the last status text, and two image filters. Construction sets every option to its starting
' value and registers a license key with GdPicture's license manager.
Namespace Singletons
Public NotInheritable Class ImageScanner

    ''' <summary>
    ''' Assigning 1 to a Boolean gives True, so ShowUI starts on.
    ''' </summary>
    Private _ShowUI As Boolean = 1
    Private _imaging As New GdPicture14.GdPictureImaging
    Property ShowUI() As Boolean
        Get
            Return _ShowUI
        End Get

        Set(ByVal value As Boolean)
            _ShowUI = value
        End Set
    End Property

    Private _DeviceList As List(Of String)
    Property DeviceList() As List(Of String)
        Get
            Return _DeviceList
        End Get

        Set(ByVal value As List(Of String))
            _DeviceList = value
        End Set
    End Property

    ''' <summary>
    ''' A SelectedDeviceIndex of 0 refers to the first entry of DeviceList. The list starts empty,
    ''' so no device stands behind the index until the list is filled.
    ''' </summary>
    Private _SelectedDeviceIndex As Integer
    Property SelectedDeviceIndex() As Integer
        Get
            Return _SelectedDeviceIndex
        End Get

        Set(ByVal value As Integer)
            _SelectedDeviceIndex = value
        End Set
    End Property

    Private _LastStatus As String
    Property LastStatus() As String
        Get
            Return _LastStatus
        End Get

        Set(ByVal value As String)
            _LastStatus = value
        End Set
    End Property

    Private _Filtro_AutoRotar As Boolean
    Property Filtro_AutoRotar() As Boolean
        Get
            Return _Filtro_AutoRotar
        End Get

        Set(ByVal value As Boolean)
            _Filtro_AutoRotar = value
        End Set
    End Property

    Private _Filtro_RemoverBordesNegros As Boolean
    Property Filtro_RemoverBordesNegros() As Boolean
        Get
            Return _Filtro_RemoverBordesNegros
        End Get

        Set(ByVal value As Boolean)
            _Filtro_RemoverBordesNegros = value
        End Set
    End Property

    Sub New()
        DeviceList = New List(Of String)
        SelectedDeviceIndex = 0
        LastStatus = ""
        ' Assigning 0 turns both filters off.
        Filtro_RemoverBordesNegros = 0
        Filtro_AutoRotar = 0
        Dim key = "YOUR_GDPICTURE_LICENSE_KEY"
        Dim licenseManager = New GdPicture14.LicenseManager
        Dim result As Boolean = licenseManager.RegisterKEY(key)

    End Sub

End Class
End Namespace
