' Holds the current branch's number, name and a DataTable, and works out the name at construction
' from the branch string in Sistema.Suc. A nested class carries the branch's IVA setting: whether
' a rate applies and what the rate is.
Namespace Singletons
Public NotInheritable Class BranchInfo


    Private _NumSuc As Integer
    Property NumSuc() As Integer
        Get
            Return _NumSuc
        End Get

        Set(ByVal value As Integer)
            _NumSuc = value
        End Set
    End Property

    Private _NombreSucursal As String

    Property NombreSucursal() As String
        Get
            Return _NombreSucursal
        End Get

        Set(ByVal value As String)
            _NombreSucursal = value
        End Set
    End Property

    Private _dt As DataTable

    Property dt() As DataTable
        Get
            Return _dt
        End Get
        Set(ByVal value As DataTable)
            _dt = value
        End Set
    End Property

    ''' <summary>
    ''' The name is filled only when Sistema.Suc contains a hyphen, in which case the string and the
    ''' hyphen are passed to ObtenerTextoDespues. Without a hyphen the user sees an error box and
    ''' NombreSucursal stays empty. Sistema.Suc must not be Nothing, because IndexOf is called on
    ''' it.
    ''' </summary>
    Public Sub New()
        NombreSucursal = ""
        If Sistema.Suc.IndexOf("-") > -1 Then
            NombreSucursal = ObtenerTextoDespues(Sistema.Suc, "-")
        Else
            Dim dlgRes As DialogResult = AppSettings.ShowMessage("Imposible obtener el nombre de la sucursal, por favor avisar al soporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Public NotInheritable Class BranchTaxSettings
        ''' <summary>
        ''' Assigning 0 to a Boolean gives False, so a new instance reports no rate and a TasaIVA of
        ''' 0.
        ''' </summary>
        Private _HasTasaIVA As Boolean = 0

        Property HasTasaIVA() As Boolean
            Get
                Return _HasTasaIVA
            End Get
            Set(ByVal value As Boolean)
                _HasTasaIVA = value
            End Set
        End Property

        Private _TasaIVA As Double = 0
        Property TasaIVA() As Double
            Get
                Return _TasaIVA
            End Get
            Set(ByVal value As Double)
                _TasaIVA = value
            End Set
        End Property



    End Class
End Class
End Namespace
