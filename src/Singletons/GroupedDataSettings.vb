' Groups two DataTables, each paired with a column name string, together with a display field name
' and a value field name. The tables start as Nothing and the column names as empty strings.
' DisplayFieldName and ValueFieldName start from SecondaryResource.GetString2 lookups made when
' the instance is built. Nothing ties a column name to its table, and no setter checks that the
' column exists, so callers must keep each pair consistent.
Namespace Singletons

    Public NotInheritable Class GroupedDataSettings

#Region "Propiedades"

        Private _FirstTable As DataTable
        Public Property FirstTable As DataTable
            Get
                Return _FirstTable
            End Get
            Set(value As DataTable)
                _FirstTable = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to an empty string rather than Nothing, so comparisons against it work before
        ''' any value is assigned.
        ''' </summary>
        Private _ColGrupo1 As String = ""
        Public Property ColGrupo1 As String
            Get
                Return _ColGrupo1
            End Get
            Set(value As String)
                _ColGrupo1 = value
            End Set
        End Property

        Private _SecondTable As DataTable
        Public Property SecondTable As DataTable
            Get
                Return _SecondTable
            End Get
            Set(value As DataTable)
                _SecondTable = value
            End Set
        End Property

        Private _ColGrupo2 As String = ""
        Public Property ColGrupo2 As String
            Get
                Return _ColGrupo2
            End Get
            Set(value As String)
                _ColGrupo2 = value
            End Set
        End Property

        Private _DisplayFieldName As String = SecondaryResource.GetString2(51948)
        Public Property DisplayFieldName As String
            Get
                Return _DisplayFieldName
            End Get
            Set(value As String)
                _DisplayFieldName = value
            End Set
        End Property

        Private _ValueFieldName As String = SecondaryResource.GetString2(245386)
        Public Property ValueFieldName As String
            Get
                Return _ValueFieldName
            End Get
            Set(value As String)
                _ValueFieldName = value
            End Set
        End Property

#End Region

    End Class

End Namespace
