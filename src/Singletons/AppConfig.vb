' Holds the process-wide connection state: service client slots, a shared general dataset, default
' server lists, security and transport settings, and the selected server's user, database and
' connection string. Module members initialize once, on first use. The field initializers run
' before Sub New, which fills both server arrays and sets a starting server name. ApplyServerName
' is the central step: it finds the chosen server among the rows of the dataset that
' MbDataSetFactory.GetGeneral returns, then fills the user name, database name and connection
' string through their setters. SetEndpointAddress stores endpoint text in serverOriginal, and
' GetEndpointAddress expands it when it is read.
Namespace Singletons
    Partial Module AppConfig
        ''' <summary>
        ''' These client fields start as Nothing, and nothing in this module creates them, so
        ''' callers must assign them before use.
        ''' </summary>
        Public ComprasQueriesClient As ElraDor.IxvibexComprasQueries.IxvibexComprasQueriesClient
        Public ContabilidadClient As ElraDor.IxvibexContabilidad.IxvibexContabilidadClient
        Public ActivosFijosClient As ElraDor.IxvibexActivosFijos.IxvibexActivosFijosClient
        Public GenericosClient As ElraDor.IxvibexGenericos.IxvibexGenericosClient
        Public AuthClient As FileTransferServiceClient
        Public ActivacionClient As ActivarClient
        Friend DeviceInit As New DeviceInitializer

        ''' <summary>
        ''' Created once when the module initializes. GetGeneral reads this same property, so
        ''' assigning a different dataset here changes which rows ApplyServerName searches.
        ''' </summary>
        Friend Property DSGeneral As MbDataSet = MbDataSetFactory.Create()

#Region "Persistent Data"
        ' Si se crean mas solo se agrega un new a persistent data
        Public Property PersistentData As New DateRangeStats

        Public Property DSGeneralModuloLoaded As String = ""

#End Region

        ''' <summary>
        ''' Built once at module initialization by passing a single resource constant to
        ''' ServiceBindings.CreateBasicHttp.
        ''' </summary>
        Private basicAuthBinding As System.ServiceModel.BasicHttpBinding = ServiceBindings.CreateBasicHttp(PrimaryResource.GetConstant(1641548))

        Public Property _RFC As String = ""
        Public Property _USER As String = ""
        Public Property _PASS As String = ""

        ''' <summary>
        ''' Starts as the same resource string that GetEndpointAddress compares against, so the
        ''' getter returns it unchanged until SetEndpointAddress replaces it.
        ''' </summary>
        Public Property serverOriginal As String = SecondaryResource.GetString2(3937337)

        ''' <summary>
        ''' Any non-zero constant means True, and the same rule applies to ShowMensajeConexion.
        ''' </summary>
        Private seguridad As Boolean = PrimaryResource.GetConstant(1641552) <> 0

        Public Property ShowMensajeConexion As Boolean = PrimaryResource.GetConstant(1641556) <> 0

        ''' <summary>
        ''' The three transport limits are kept as text converted from integer constants, so
        ''' consumers must parse them back into numbers.
        ''' </summary>
        Public Property MaxReceivedMessageSize As String = NumberText.FromInteger(PrimaryResource.GetConstant(1641560))
        Public Property ReceiveTimeout As String = NumberText.FromInteger(PrimaryResource.GetConstant(1641564))
        Public Property SendTimeout As String = NumberText.FromInteger(PrimaryResource.GetConstant(1641568))

        Public Property DefaultServers As String()

        Public Property DefaultServersActivacion As String()

        Private serverName As String
        Private databaseName As String
        Private userName As String
        Private connectionString As String

        ''' <summary>
        ''' Array sizes and slot positions come from resource constants. Adding a server therefore
        ''' means raising the size constant too; otherwise the new assignment throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Sub New()
            Dim servers As String() = Global.ArrayFactory.moqw(PrimaryResource.GetConstant(1641572))
            servers(PrimaryResource.GetConstant(1641576)) = SecondaryResource.GetString2(3389235)
            servers(PrimaryResource.GetConstant(1641580)) = SecondaryResource.GetString2(3937855)
            servers(PrimaryResource.GetConstant(1641584)) = SecondaryResource.GetString2(3937906)
            servers(PrimaryResource.GetConstant(1641588)) = SecondaryResource.GetString2(3937957)
            DefaultServers = servers

            ' The activation list reuses three of the strings placed in DefaultServers and adds
            ' two of its own.
            Dim activationServers As String() = Global.ArrayFactory.moqw(PrimaryResource.GetConstant(1641592))
            activationServers(PrimaryResource.GetConstant(1641596)) = SecondaryResource.GetString2(3938018)
            activationServers(PrimaryResource.GetConstant(1641600)) = SecondaryResource.GetString2(3937855)
            activationServers(PrimaryResource.GetConstant(1641604)) = SecondaryResource.GetString2(3937906)
            activationServers(PrimaryResource.GetConstant(1641608)) = SecondaryResource.GetString2(3937957)
            activationServers(PrimaryResource.GetConstant(1641612)) = SecondaryResource.GetString2(3938067)
            DefaultServersActivacion = activationServers

            ' This is only a starting name. Until ApplyServerName runs, the user name, database
            ' name and connection string stay Nothing.
            serverName = SecondaryResource.GetString2(320009)
            InitializeModule()
        End Sub

        Private Sub InitializeModule()
        End Sub

        Public Function IsSecureMode() As Boolean
            Return seguridad
        End Function

        Public Sub SetSecureMode(ByVal value As Boolean)
            If seguridad <> value Then
                seguridad = value
            End If
        End Sub

        Public Function GetServerName() As String
            Return serverName
        End Function

        ''' <summary>
        ''' serverName is set first, so GetServerName in the filter and in the error text already
        ''' returns the new value. If the lookup throws, serverName stays changed while the other
        ''' three fields keep their previous values.
        ''' </summary>
        Public Sub ApplyServerName(ByVal value As String)
            serverName = value
            ' Filters a table of the general dataset with a condition made by concatenating a
            ' fixed prefix and the server name, so the name enters the filter text exactly as
            ' given.
            Dim rows As DataRow() = TableSetup.SelectRows(TableSetup.GetTable(TableSetup.GetTables(MbDataSetFactory.GetGeneral()), SecondaryResource.GetString2(2854603)), TextJoin.Concat(SecondaryResource.GetString2(3937144), GetServerName()))

            ' Finding no matching row is an error, and the message again ends with the server
            ' name.
            If RowCounter.Count(rows) = 0 Then
                Throw ExceptionFactory.CreateException(TextJoin.Concat(SecondaryResource.GetString2(3937179), GetServerName()))
            End If

            ' Each field is read from a row of the result, unwrapped with GetObjectValue and
            ' replaced by an empty string when null. A missing column value therefore yields an
            ' empty part rather than an exception.
            SetUserName(AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641196)), SecondaryResource.GetString2(3303027))), ""))
            SetDatabaseName(AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641200)), SecondaryResource.GetString2(70791))), ""))

            ' Seven row fields fill the format arguments. The array size and slot positions come
            ' from constants, so they must agree with the placeholders in this format string.
            Dim format As String = SecondaryResource.GetString2(3937272)
            Dim args As Object() = ArrayFactory.Create(PrimaryResource.GetConstant(1641204))
            args(PrimaryResource.GetConstant(1641208)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641212)), SecondaryResource.GetString2(213956))), "")
            args(PrimaryResource.GetConstant(1641216)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641220)), SecondaryResource.GetString2(213058))), "")
            args(PrimaryResource.GetConstant(1641224)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641228)), SecondaryResource.GetString2(213112))), "")
            args(PrimaryResource.GetConstant(1641232)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641236)), SecondaryResource.GetString2(213338))), "")
            args(PrimaryResource.GetConstant(1641240)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641244)), SecondaryResource.GetString2(1128735))), "")
            args(PrimaryResource.GetConstant(1641248)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641252)), SecondaryResource.GetString2(213735))), "")
            args(PrimaryResource.GetConstant(1641256)) = AppSettings.IfNull(BoxedValue.GetObjectValue(RowFieldReader.Read(rows(PrimaryResource.GetConstant(1641260)), SecondaryResource.GetString2(8821))), "")
            SetConnectionString(TextFormat.Format(format, args))
        End Sub

        Public Function GetDatabaseName() As String
            Return databaseName
        End Function

        Public Sub SetDatabaseName(ByVal value As String)
            databaseName = value
        End Sub

        Public Function GetUserName() As String
            Return userName
        End Function

        Public Sub SetUserName(ByVal value As String)
            userName = value
        End Sub

        Public Function GetConnectionString() As String
            Return connectionString
        End Function

        Public Sub SetConnectionString(ByVal value As String)
            connectionString = value
        End Sub

        Public Function GetEndpointAddress() As String
            Dim address As String = serverOriginal
            ' When serverOriginal differs from its initial default, the address is rebuilt by
            ' formatting it together with SingletonHolder18122.lgjv(). When it still equals the
            ' default, it is returned as stored.
            If TextComparison.Compare(serverOriginal, SecondaryResource.GetString2(3937337), PrimaryResource.GetConstant(1641264) <> 0) <> 0 Then
                address = TextFormat.Format(SecondaryResource.GetString2(3937374), serverOriginal, SingletonHolder18122.lgjv())
            End If
            Return address
        End Function

        Public Sub SetEndpointAddress(ByVal address As String)
            ' The suffix check stops the address from gaining the suffix twice: text that already
            ' ends with it is stored unchanged.
            If Not TextEdits.EndsWith(address, SecondaryResource.GetString2(387880)) Then
                address = TextJoin.Concat(address, SecondaryResource.GetString2(387880))
            End If
            serverOriginal = address
        End Sub

    End Module
End Namespace

' One-line helpers of AppConfig: each forwards one plain operation.
Namespace Singletons
    ''' <summary>
    ''' Create returns a new dataset on every call, so DSGeneral's initializer is what makes one
    ''' shared instance.
    ''' </summary>
    Friend NotInheritable Class MbDataSetFactory
        Friend Shared Function Create() As ElraDor.MbDataSet
            Return New ElraDor.MbDataSet
        End Function

        ''' <summary>
        ''' The general data that AppConfig holds, whose servers ApplyServerName looks up.
        ''' </summary>
        Friend Shared Function GetGeneral() As ElraDor.MbDataSet
            Return AppConfig.DSGeneral
        End Function
    End Class
End Namespace
