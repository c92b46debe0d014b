' Carries the choices for one report run: a date range, product and catalog identifiers with their
' display names, a table name, a branch number and name, dialog, grid and refresh flags, and
' references to a results form, an MDI parent and a dataset. Each property only wraps a private
' backing field, with no validation or side effects, so values read back exactly as set. Integer
' and Boolean defaults come from resource constants, strings start empty and dates start at
' Date.MinValue. The closing functions turn loosely typed values, such as those held by edit
' items, into numbers and text.
Namespace Singletons
    Public NotInheritable Class ReportOptions
        ''' <summary>
        ''' Unlike the other options, this is a public field rather than a property, and its
        ''' starting value comes from a resource constant.
        ''' </summary>
        Public Opcion As Integer = PrimaryResource.GetConstant(1642596)

        Public Property _NoDescargarServer() As Boolean
            Get
                Return m_NoDescargarServer
            End Get
            Set(ByVal value As Boolean)
                m_NoDescargarServer = value
            End Set
        End Property

        ''' <summary>
        ''' Like every Boolean default in this class, including m_AskDialogs, m_ShowResultsGrid and
        ''' m_ForzaActualizar, any non-zero constant gives True.
        ''' </summary>
        Private m_NoDescargarServer As Boolean = PrimaryResource.GetConstant(1642600) <> 0

        ''' <summary>
        ''' Fecha de inicio
        ''' </summary>
        Public Property Fecha1() As Date
            Get
                Return m_Fecha1
            End Get
            Set(ByVal Value As Date)
                m_Fecha1 = Value
            End Set
        End Property

        ''' <summary>
        ''' Date.MinValue marks a date not yet chosen. The two setters accept any pair, including an
        ''' end date earlier than the start, so any ordering check is left to callers.
        ''' </summary>
        Private m_Fecha1 As Date = Date.MinValue

        ''' <summary>
        ''' Fecha de Termino
        ''' </summary>
        Public Property Fecha2() As Date
            Get
                Return m_Fecha2
            End Get
            Set(ByVal Value As Date)
                m_Fecha2 = Value
            End Set
        End Property

        ''' <summary>
        ''' Shares the Date.MinValue default with m_Fecha1, so a caller can tell whether either
        ''' bound was set by comparing it against Date.MinValue.
        ''' </summary>
        Private m_Fecha2 As Date = Date.MinValue

        Public Property IDProducto() As String
            Get
                Return m_IDProducto
            End Get
            Set(ByVal value As String)
                m_IDProducto = value
            End Set
        End Property

        Private m_IDProducto As String = ""

        Public Property IDCatalogos1() As String
            Get
                Return m_IDCatalogos1
            End Get
            Set(ByVal value As String)
                m_IDCatalogos1 = value
            End Set
        End Property

        Private m_IDCatalogos1 As String = ""

        ''' <summary>
        ''' Resultato de el InputBoxStr
        ''' </summary>
        Public Property InputBoxStr_Res() As String
            Get
                Return m_InputBoxStr_Res
            End Get
            Set(ByVal value As String)
                m_InputBoxStr_Res = value
            End Set
        End Property

        Private m_InputBoxStr_Res As String = ""

        Public Property ProductoName() As String
            Get
                Return m_ProductoName
            End Get
            Set(ByVal value As String)
                m_ProductoName = value
            End Set
        End Property

        Private m_ProductoName As String = ""

        Public Property Catalogos1Name() As String
            Get
                Return m_Catalogos1Name
            End Get
            Set(ByVal value As String)
                m_Catalogos1Name = value
            End Set
        End Property

        Private m_Catalogos1Name As String = ""

        Public Property TablaName() As String
            Get
                Return m_TablaName
            End Get
            Set(ByVal value As String)
                m_TablaName = value
            End Set
        End Property

        Private m_TablaName As String = ""

        ''' <summary>
        ''' The members carry explicit values 0 to 3, so a stored Integer converts directly to a
        ''' member: for example, 2 gives Third, and 4 gives an undefined value rather than an error.
        ''' </summary>
        Public Enum ReportMode As Integer
            First = 0
            Second = 1
            Third = 2
            Fourth = 3
        End Enum

        Public Property _AskDialogs() As Boolean
            Get
                Return m_AskDialogs
            End Get
            Set(ByVal value As Boolean)
                m_AskDialogs = value
            End Set
        End Property

        Private m_AskDialogs As Boolean = PrimaryResource.GetConstant(1642604) <> 0

        Public Property _ShowResultsGrid() As Boolean
            Get
                Return m_ShowResultsGrid
            End Get
            Set(ByVal value As Boolean)
                m_ShowResultsGrid = value
            End Set
        End Property

        Private m_ShowResultsGrid As Boolean = PrimaryResource.GetConstant(1642608) <> 0

        Public Property NumSuc() As Integer
            Get
                Return m_NumSuc
            End Get
            Set(ByVal value As Integer)
                m_NumSuc = value
            End Set
        End Property

        ''' <summary>
        ''' The branch number's default comes from a resource constant, while NombreSucursal starts
        ''' empty; the two are not kept in step by this class.
        ''' </summary>
        Private m_NumSuc As Integer = PrimaryResource.GetConstant(1642612)

        Public Property NombreSucursal() As String
            Get
                Return m_NombreSucursal
            End Get
            Set(ByVal value As String)
                m_NombreSucursal = value
            End Set
        End Property

        Private m_NombreSucursal As String = ""

        ''' <summary>
        ''' This setter, like the MDIParent setter, only stores a reference. The class neither
        ''' creates nor closes these forms, so their lifetime belongs to whoever assigns them.
        ''' </summary>
        Public Property GridViewer() As AdministrationForm2
            Get
                Return m_GridViewer
            End Get
            Set(ByVal value As AdministrationForm2)
                m_GridViewer = value
            End Set
        End Property

        Private m_GridViewer As AdministrationForm2

        Public Property MDIParent() As System.Windows.Forms.Form
            Get
                Return m_MDIParent
            End Get
            Set(ByVal value As System.Windows.Forms.Form)
                m_MDIParent = value
            End Set
        End Property

        Private m_MDIParent As System.Windows.Forms.Form

        Private rfcSuc As String = ""
        Private nombrefiscal As String = ""
        Private direccionfiscal As String = ""
        Private direccionfiscal_No_exterior As String = ""
        Private direccionfiscal_No_Interior As String = ""
        Private Colonia As String = ""
        Private localidad As String = ""
        Private municipio As String = ""

        Private m_Folio As Integer = PrimaryResource.GetConstant(1642616)
        Private m_Descripcion As String = ""

        ''' <summary>
        ''' The dataset is held by reference, so changes made through it are visible to every
        ''' holder. Assigning a new one does not dispose the previous dataset.
        ''' </summary>
        Public Property ds() As System.Data.DataSet
            Get
                Return m_ds
            End Get
            Set(ByVal value As System.Data.DataSet)
                m_ds = value
            End Set
        End Property

        Private m_ds As System.Data.DataSet

        Public Property ForzaActualizar() As Boolean
            Get
                Return m_ForzaActualizar
            End Get
            Set(ByVal value As Boolean)
                m_ForzaActualizar = value
            End Set
        End Property

        Private m_ForzaActualizar As Boolean = PrimaryResource.GetConstant(1642620) <> 0

        ''' <summary>
        ''' The value an edit item holds.
        ''' </summary>
        Public Function Parse(ByVal editItem As Object) As Object
            ' A null item returns Nothing. Otherwise EditValue is read through late binding, so an
            ' object without that member throws MissingMemberException at run time rather than
            ' failing at compile time.
            If editItem Is Nothing Then Return Nothing
            Return editItem.EditValue
        End Function

        ''' <summary>
        ''' The value as a number; zero when it is none.
        ''' </summary>
        Public Function ToNumber(ByVal value As Object) As Double
            ' IsNumeric guards CDbl, so "12.5" gives 12.5 and "abc" gives 0 instead of an
            ' InvalidCastException. Both use the current culture's number format, so the decimal
            ' separator depends on the machine's settings.
            If IsNumeric(value) Then Return CDbl(value)
            Return 0
        End Function

        ''' <summary>
        ''' Convert.ToString turns Nothing and DBNull.Value into an empty string, so callers never
        ''' receive Nothing; ToCaption below does exactly the same.
        ''' </summary>
        Public Function ToText(ByVal value As Object) As String
            Return Convert.ToString(value)
        End Function

        Public Function ToCaption(ByVal value As Object) As String
            Return Convert.ToString(value)
        End Function

    End Class
End Namespace
