' Holds settings as read-write properties, each backed by a private field seeded once when an
' instance is built. The integer comes from PrimaryResource.GetConstant, the five strings from
' SecondaryResource.GetString2, and the product row from SharedRow.CachedRow. After construction
' the properties never go back to those sources. No setter validates or transforms its value, so a
' caller gets back exactly what it assigned, Nothing included.
Namespace Singletons

    Public NotInheritable Class BarcodeSettings

#Region "Propiedades"

        Private _IDDocumentoRemate As Integer = PrimaryResource.GetConstant(167964)
        Public Property IDDocumentoRemate As Integer
            Get
                Return _IDDocumentoRemate
            End Get
            Set(value As Integer)
                _IDDocumentoRemate = value
            End Set
        End Property

        ''' <summary>
        ''' The default is taken from SharedRow.CachedRow when the instance is built.
        ''' Assign drProducto to work with a different product.
        ''' </summary>
        Private _drProducto As DataRow = SharedRow.CachedRow
        Public Property drProducto As DataRow
            Get
                Return _drProducto
            End Get
            Set(value As DataRow)
                ' Stores the reference it is given and does not copy the DataRow, so edits made
                ' through drProducto act on the caller's row.
                _drProducto = value
            End Set
        End Property

        ''' <summary>
        ''' CampoCodigoBarra, Separador, Funcion, Patron and Verificador each get their lookup once
        ''' per instance, so changing one instance's value leaves other instances unaffected.
        ''' </summary>
        Private _CampoCodigoBarra As String = SecondaryResource.GetString2(181350)
        Public Property CampoCodigoBarra As String
            Get
                Return _CampoCodigoBarra
            End Get
            Set(value As String)
                _CampoCodigoBarra = value
            End Set
        End Property

        Private _Separador As String = SecondaryResource.GetString2(281335)
        Public Property Separador As String
            Get
                Return _Separador
            End Get
            Set(value As String)
                _Separador = value
            End Set
        End Property

        Private _Funcion As String = SecondaryResource.GetString2(320009)
        Public Property Funcion As String
            Get
                Return _Funcion
            End Get
            Set(value As String)
                _Funcion = value
            End Set
        End Property

        Private _Patron As String = SecondaryResource.GetString2(410655)
        Public Property Patron As String
            Get
                Return _Patron
            End Get
            Set(value As String)
                _Patron = value
            End Set
        End Property

        Private _Verificador As String = SecondaryResource.GetString2(410628)
        Public Property Verificador As String
            Get
                Return _Verificador
            End Get
            Set(value As String)
                _Verificador = value
            End Set
        End Property

#End Region

    End Class

End Namespace
