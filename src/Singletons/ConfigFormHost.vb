' Wraps a Windows Forms form supplied to the constructor and nests the types that describe
' configuration entries. ConfigItem is a plain record for one entry: a type code, an identifier, a
' description, three integer and three string values, a default column, a control type name and a
' Hashtable of possible values. ServerConfigCollection owns a list of ConfigItem objects, which it
' creates empty in its constructor before calling LlenarColData. No property in these types
' validates its input.
Namespace Singletons

    Public NotInheritable Class ConfigFormHost

#Region "Propiedades"
        Private _Form As Form
        Public Property FormularioConfig As Form
            Get
                Return _Form
            End Get
            Set(value As Form)
                _Form = value
            End Set
        End Property

#End Region

        Public Sub New(formulario As Form)
            ' Assigns through the property setter, so FormularioConfig returns this form until it
            ' is reassigned, and Nothing is accepted.
            Me.FormularioConfig = formulario
        End Sub

        ''' <summary>
        ''' IDConfiguracion and Descripcion start as empty strings, while Valor1 to Valor3,
        ''' ColumnaDefault and ControlType start as Nothing. Callers reading them must allow for
        ''' both states.
        ''' </summary>
        Public NotInheritable Class ConfigItem

            Private _TipoConfiguracion As Integer
            Public Property TipoConfiguracion As Integer
                Get
                    Return _TipoConfiguracion
                End Get
                Set(value As Integer)
                    _TipoConfiguracion = value
                End Set
            End Property

            Private _IDConfiguracion As String = ""
            Public Property IDConfiguracion As String
                Get
                    Return _IDConfiguracion
                End Get
                Set(value As String)
                    _IDConfiguracion = value
                End Set
            End Property

            Private _Descripcion As String = ""
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            ''' <summary>
            ''' NValor1 to NValor3 start at zero, the same value a stored zero would give, so zero
            ''' cannot signal that a slot was never set.
            ''' </summary>
            Private _NValor1 As Integer
            Public Property NValor1 As Integer
                Get
                    Return _NValor1
                End Get
                Set(value As Integer)
                    _NValor1 = value
                End Set
            End Property

            Private _NValor2 As Integer
            Public Property NValor2 As Integer
                Get
                    Return _NValor2
                End Get
                Set(value As Integer)
                    _NValor2 = value
                End Set
            End Property

            Private _NValor3 As Integer
            Public Property NValor3 As Integer
                Get
                    Return _NValor3
                End Get
                Set(value As Integer)
                    _NValor3 = value
                End Set
            End Property

            Private _Valor1 As String
            Public Property Valor1 As String
                Get
                    Return _Valor1
                End Get
                Set(value As String)
                    _Valor1 = value
                End Set
            End Property
            Private _Valor2 As String
            Public Property Valor2 As String
                Get
                    Return _Valor2
                End Get
                Set(value As String)
                    _Valor2 = value
                End Set
            End Property
            Private _Valor3 As String
            Public Property Valor3 As String
                Get
                    Return _Valor3
                End Get
                Set(value As String)
                    _Valor3 = value
                End Set
            End Property
            Private _ColumnaDefault As String
            Public Property ColumnaDefault As String
                Get
                    Return _ColumnaDefault
                End Get
                Set(value As String)
                    _ColumnaDefault = value
                End Set
            End Property

            Private _ControlType As String
            Public Property ControlType As String
                Get
                    Return _ControlType
                End Get
                Set(value As String)
                    _ControlType = value
                End Set
            End Property

            ''' <summary>
            ''' Each ConfigItem gets its own Hashtable at construction, so entries added to one
            ''' item's table appear in another item only if the same table is assigned to both.
            ''' </summary>
            Private _ValoresPosiblesData As Hashtable = New Hashtable()
            Public Property ValoresPosiblesData As Hashtable
                Get
                    Return _ValoresPosiblesData
                End Get
                Set(value As Hashtable)
                    _ValoresPosiblesData = value
                End Set
            End Property

        End Class

        Partial Public NotInheritable Class ServerConfigCollection

            Private _ConfiguracionServerInfo As List(Of ConfigItem)
            Public Property ConfiguracionServerInfo As List(Of ConfigItem)
                Get
                    Return _ConfiguracionServerInfo
                End Get
                Set(value As List(Of ConfigItem))
                    ' Replaces the whole list reference; items in the previous list are not
                    ' carried over.
                    _ConfiguracionServerInfo = value
                End Set
            End Property

            Public Sub New()
                ' Creates the list first so it is already non-null when LlenarColData is called
                ' and when construction returns.
                Me.ConfiguracionServerInfo = New List(Of ConfigItem)
                Me.LlenarColData()
            End Sub

            Private Sub LlenarColData()
            End Sub

        End Class

        ''' <summary>
        ''' Declares no members, so it can only be instantiated or used as a type.
        ''' </summary>
        Public NotInheritable Class PlaceholderConfigItem

        End Class

    End Class

End Namespace
