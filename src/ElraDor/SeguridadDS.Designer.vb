' The columns are the fields that AuthorizedPersonForm's editors are named after.
Namespace ElraDor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class SeguridadDS
    Inherits Global.System.Data.DataSet
    
    Private tableSEGURIDAD_Autorizados As SEGURIDAD_AutorizadosDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property SEGURIDAD_Autorizados() As SEGURIDAD_AutorizadosDataTable
        Get
            Return Me.tableSEGURIDAD_Autorizados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SeguridadDS"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSEGURIDAD_Autorizados = New SEGURIDAD_AutorizadosDataTable()
        MyBase.Tables.Add(Me.tableSEGURIDAD_Autorizados)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SEGURIDAD_AutorizadosDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnIDAutorizado As Global.System.Data.DataColumn
        
        Private columnNombres As Global.System.Data.DataColumn
        
        Private columnApellidoPaterno As Global.System.Data.DataColumn
        
        Private columnApellidoMaterno As Global.System.Data.DataColumn
        
        Private columnArchivoFoto As Global.System.Data.DataColumn
        
        Private columnHuellaStr As Global.System.Data.DataColumn
        
        Private columnHuellaBin As Global.System.Data.DataColumn
        
        Private columnEmpresa As Global.System.Data.DataColumn
        
        Private columnIDSuite As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnTipoAutorizado As Global.System.Data.DataColumn
        
        Private columnVehiculo_Placa As Global.System.Data.DataColumn
        
        Private columnVehiculo_Marca As Global.System.Data.DataColumn
        
        Private columnVehiculo_Modelo As Global.System.Data.DataColumn
        
        Private columnVehiculo_Color As Global.System.Data.DataColumn
        
        Private columnVehiculo_Tipo As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnAutorizadoPor As Global.System.Data.DataColumn
        
        Private columnAutorizadoFecha As Global.System.Data.DataColumn
        
        Private columnIDContrato As Global.System.Data.DataColumn
        
        Private columnLunes As Global.System.Data.DataColumn
        
        Private columnMartes As Global.System.Data.DataColumn
        
        Private columnMiercoles As Global.System.Data.DataColumn
        
        Private columnJueves As Global.System.Data.DataColumn
        
        Private columnViernes As Global.System.Data.DataColumn
        
        Private columnSabado As Global.System.Data.DataColumn
        
        Private columnDomingo As Global.System.Data.DataColumn
        
        Private columnHorarioEntrada As Global.System.Data.DataColumn
        
        Private columnHorarioSalida As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SEGURIDAD_Autorizados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDAutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAutorizado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ApellidoPaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ApellidoMaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArchivoFotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchivoFoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HuellaStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuellaStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HuellaBinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuellaBin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDSuiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSuite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaBajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaBaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoAutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAutorizado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Vehiculo_PlacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehiculo_Placa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Vehiculo_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehiculo_Marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Vehiculo_ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehiculo_Modelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Vehiculo_ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehiculo_Color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Vehiculo_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehiculo_Tipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreatedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AutorizadoPorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizadoPor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AutorizadoFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizadoFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDContratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDContrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LunesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MartesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMartes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MiercolesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiercoles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JuevesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJueves
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ViernesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViernes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SabadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSabado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DomingoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HorarioEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorarioEntrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HorarioSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorarioSalida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SEGURIDAD_AutorizadosDataTable = CType(MyBase.Clone,SEGURIDAD_AutorizadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SEGURIDAD_AutorizadosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDAutorizado = MyBase.Columns("IDAutorizado")
            Me.columnNombres = MyBase.Columns("Nombres")
            Me.columnApellidoPaterno = MyBase.Columns("ApellidoPaterno")
            Me.columnApellidoMaterno = MyBase.Columns("ApellidoMaterno")
            Me.columnArchivoFoto = MyBase.Columns("ArchivoFoto")
            Me.columnHuellaStr = MyBase.Columns("HuellaStr")
            Me.columnHuellaBin = MyBase.Columns("HuellaBin")
            Me.columnEmpresa = MyBase.Columns("Empresa")
            Me.columnIDSuite = MyBase.Columns("IDSuite")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnFechaBaja = MyBase.Columns("FechaBaja")
            Me.columnTipoAutorizado = MyBase.Columns("TipoAutorizado")
            Me.columnVehiculo_Placa = MyBase.Columns("Vehiculo_Placa")
            Me.columnVehiculo_Marca = MyBase.Columns("Vehiculo_Marca")
            Me.columnVehiculo_Modelo = MyBase.Columns("Vehiculo_Modelo")
            Me.columnVehiculo_Color = MyBase.Columns("Vehiculo_Color")
            Me.columnVehiculo_Tipo = MyBase.Columns("Vehiculo_Tipo")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnAutorizadoPor = MyBase.Columns("AutorizadoPor")
            Me.columnAutorizadoFecha = MyBase.Columns("AutorizadoFecha")
            Me.columnIDContrato = MyBase.Columns("IDContrato")
            Me.columnLunes = MyBase.Columns("Lunes")
            Me.columnMartes = MyBase.Columns("Martes")
            Me.columnMiercoles = MyBase.Columns("Miercoles")
            Me.columnJueves = MyBase.Columns("Jueves")
            Me.columnViernes = MyBase.Columns("Viernes")
            Me.columnSabado = MyBase.Columns("Sabado")
            Me.columnDomingo = MyBase.Columns("Domingo")
            Me.columnHorarioEntrada = MyBase.Columns("HorarioEntrada")
            Me.columnHorarioSalida = MyBase.Columns("HorarioSalida")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDAutorizado = New Global.System.Data.DataColumn("IDAutorizado", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAutorizado)
            Me.columnNombres = New Global.System.Data.DataColumn("Nombres", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombres)
            Me.columnApellidoPaterno = New Global.System.Data.DataColumn("ApellidoPaterno", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaterno)
            Me.columnApellidoMaterno = New Global.System.Data.DataColumn("ApellidoMaterno", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaterno)
            Me.columnArchivoFoto = New Global.System.Data.DataColumn("ArchivoFoto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivoFoto)
            Me.columnHuellaStr = New Global.System.Data.DataColumn("HuellaStr", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuellaStr)
            Me.columnHuellaBin = New Global.System.Data.DataColumn("HuellaBin", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuellaBin)
            Me.columnEmpresa = New Global.System.Data.DataColumn("Empresa", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa)
            Me.columnIDSuite = New Global.System.Data.DataColumn("IDSuite", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSuite)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnFechaBaja = New Global.System.Data.DataColumn("FechaBaja", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaBaja)
            Me.columnTipoAutorizado = New Global.System.Data.DataColumn("TipoAutorizado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAutorizado)
            Me.columnVehiculo_Placa = New Global.System.Data.DataColumn("Vehiculo_Placa", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiculo_Placa)
            Me.columnVehiculo_Marca = New Global.System.Data.DataColumn("Vehiculo_Marca", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiculo_Marca)
            Me.columnVehiculo_Modelo = New Global.System.Data.DataColumn("Vehiculo_Modelo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiculo_Modelo)
            Me.columnVehiculo_Color = New Global.System.Data.DataColumn("Vehiculo_Color", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiculo_Color)
            Me.columnVehiculo_Tipo = New Global.System.Data.DataColumn("Vehiculo_Tipo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiculo_Tipo)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnAutorizadoPor = New Global.System.Data.DataColumn("AutorizadoPor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizadoPor)
            Me.columnAutorizadoFecha = New Global.System.Data.DataColumn("AutorizadoFecha", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizadoFecha)
            Me.columnIDContrato = New Global.System.Data.DataColumn("IDContrato", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDContrato)
            Me.columnLunes = New Global.System.Data.DataColumn("Lunes", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunes)
            Me.columnMartes = New Global.System.Data.DataColumn("Martes", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMartes)
            Me.columnMiercoles = New Global.System.Data.DataColumn("Miercoles", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiercoles)
            Me.columnJueves = New Global.System.Data.DataColumn("Jueves", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJueves)
            Me.columnViernes = New Global.System.Data.DataColumn("Viernes", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViernes)
            Me.columnSabado = New Global.System.Data.DataColumn("Sabado", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSabado)
            Me.columnDomingo = New Global.System.Data.DataColumn("Domingo", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomingo)
            Me.columnHorarioEntrada = New Global.System.Data.DataColumn("HorarioEntrada", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorarioEntrada)
            Me.columnHorarioSalida = New Global.System.Data.DataColumn("HorarioSalida", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorarioSalida)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAutorizado}, true))
            Me.columnIDAutorizado.AutoIncrement = true
            Me.columnIDAutorizado.AutoIncrementSeed = -1
            Me.columnIDAutorizado.AutoIncrementStep = -1
            Me.columnIDAutorizado.AllowDBNull = false
            Me.columnIDAutorizado.Unique = true
        End Sub
        
    End Class
End Class
End Namespace
