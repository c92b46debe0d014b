Namespace ElraDor
Partial Public Class Compras_ReportesDS
    Inherits Global.System.Data.DataSet
    
    Private tableClientes_Dataware As Clientes_DatawareDataTable
    
    Private tableClientes_Evaluaciones As Clientes_EvaluacionesDataTable
    
    Private tableDocumentos_Dataware As Documentos_DatawareDataTable
    
    Private tableEstadoCuentaTerceros As EstadoCuentaTercerosDataTable
    
    Private tableInventarioTbl As InventarioTblDataTable
    
    Private tableProductos_Equivalencias As Productos_EquivalenciasDataTable
    
    Private tableProductos_Promociones As Productos_PromocionesDataTable
    
    Private tableProductos_SubProductos As Productos_SubProductosDataTable
    
    Private tableRelaciones As RelacionesDataTable
    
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
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Clientes_Dataware() As Clientes_DatawareDataTable
        Get
            Return Me.tableClientes_Dataware
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Clientes_Evaluaciones() As Clientes_EvaluacionesDataTable
        Get
            Return Me.tableClientes_Evaluaciones
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Documentos_Dataware() As Documentos_DatawareDataTable
        Get
            Return Me.tableDocumentos_Dataware
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property EstadoCuentaTerceros() As EstadoCuentaTercerosDataTable
        Get
            Return Me.tableEstadoCuentaTerceros
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property InventarioTbl() As InventarioTblDataTable
        Get
            Return Me.tableInventarioTbl
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Productos_Equivalencias() As Productos_EquivalenciasDataTable
        Get
            Return Me.tableProductos_Equivalencias
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Productos_Promociones() As Productos_PromocionesDataTable
        Get
            Return Me.tableProductos_Promociones
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Productos_SubProductos() As Productos_SubProductosDataTable
        Get
            Return Me.tableProductos_SubProductos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Relaciones() As RelacionesDataTable
        Get
            Return Me.tableRelaciones
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Compras_ReportesDS"
        Me.tableClientes_Dataware = New Clientes_DatawareDataTable()
        MyBase.Tables.Add(Me.tableClientes_Dataware)
        Me.tableClientes_Evaluaciones = New Clientes_EvaluacionesDataTable()
        MyBase.Tables.Add(Me.tableClientes_Evaluaciones)
        Me.tableDocumentos_Dataware = New Documentos_DatawareDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Dataware)
        Me.tableEstadoCuentaTerceros = New EstadoCuentaTercerosDataTable()
        MyBase.Tables.Add(Me.tableEstadoCuentaTerceros)
        Me.tableInventarioTbl = New InventarioTblDataTable()
        MyBase.Tables.Add(Me.tableInventarioTbl)
        Me.tableProductos_Equivalencias = New Productos_EquivalenciasDataTable()
        MyBase.Tables.Add(Me.tableProductos_Equivalencias)
        Me.tableProductos_Promociones = New Productos_PromocionesDataTable()
        MyBase.Tables.Add(Me.tableProductos_Promociones)
        Me.tableProductos_SubProductos = New Productos_SubProductosDataTable()
        MyBase.Tables.Add(Me.tableProductos_SubProductos)
        Me.tableRelaciones = New RelacionesDataTable()
        MyBase.Tables.Add(Me.tableRelaciones)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClientes_Dataware = CType(MyBase.Tables("Clientes_Dataware"),Clientes_DatawareDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableClientes_Dataware) Is Nothing)) Then
            Me.tableClientes_Dataware.InitVars()
        End If
        Me.tableClientes_Evaluaciones = CType(MyBase.Tables("Clientes_Evaluaciones"),Clientes_EvaluacionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableClientes_Evaluaciones) Is Nothing)) Then
            Me.tableClientes_Evaluaciones.InitVars()
        End If
        Me.tableDocumentos_Dataware = CType(MyBase.Tables("Documentos_Dataware"),Documentos_DatawareDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentos_Dataware) Is Nothing)) Then
            Me.tableDocumentos_Dataware.InitVars()
        End If
        Me.tableEstadoCuentaTerceros = CType(MyBase.Tables("EstadoCuentaTerceros"),EstadoCuentaTercerosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableEstadoCuentaTerceros) Is Nothing)) Then
            Me.tableEstadoCuentaTerceros.InitVars()
        End If
        Me.tableInventarioTbl = CType(MyBase.Tables("InventarioTbl"),InventarioTblDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableInventarioTbl) Is Nothing)) Then
            Me.tableInventarioTbl.InitVars()
        End If
        Me.tableProductos_Equivalencias = CType(MyBase.Tables("Productos_Equivalencias"),Productos_EquivalenciasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_Equivalencias) Is Nothing)) Then
            Me.tableProductos_Equivalencias.InitVars()
        End If
        Me.tableProductos_Promociones = CType(MyBase.Tables("Productos_Promociones"),Productos_PromocionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_Promociones) Is Nothing)) Then
            Me.tableProductos_Promociones.InitVars()
        End If
        Me.tableProductos_SubProductos = CType(MyBase.Tables("Productos_SubProductos"),Productos_SubProductosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_SubProductos) Is Nothing)) Then
            Me.tableProductos_SubProductos.InitVars()
        End If
        Me.tableRelaciones = CType(MyBase.Tables("Relaciones"),RelacionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableRelaciones) Is Nothing)) Then
            Me.tableRelaciones.InitVars()
        End If
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Clientes_DatawareDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesDatawareRow)
        
        Private columnSts As Global.System.Data.DataColumn
        
        Private columnIndice As Global.System.Data.DataColumn
        
        Private columnIdConector As Global.System.Data.DataColumn
        
        Private columnIdDocumento As Global.System.Data.DataColumn
        
        Private columnParametros As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnConfiguracion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes_Dataware"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSts
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdConectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdConector
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ParametrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametros
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConfiguracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfiguracion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientesDatawareRow
            Get
                Return CType(Me.Rows(index),ClientesDatawareRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddClientes_DatawareRow(ByVal row As ClientesDatawareRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientes_DatawareRow() As ClientesDatawareRow
            Return CType(Me.NewRow,ClientesDatawareRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Clientes_DatawareDataTable = CType(MyBase.Clone,Clientes_DatawareDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Clientes_DatawareDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSts = MyBase.Columns("Sts")
            Me.columnIndice = MyBase.Columns("Indice")
            Me.columnIdConector = MyBase.Columns("IdConector")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnParametros = MyBase.Columns("Parametros")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnConfiguracion = MyBase.Columns("Configuracion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSts = New Global.System.Data.DataColumn("Sts", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSts)
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
            Me.columnIdConector = New Global.System.Data.DataColumn("IdConector", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdConector)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnParametros = New Global.System.Data.DataColumn("Parametros", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametros)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnConfiguracion = New Global.System.Data.DataColumn("Configuracion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfiguracion)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientesDatawareRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientesDatawareRow)
        End Function

    End Class
    
    Partial Public Class Clientes_EvaluacionesDataTable
        
        Private columnConsecutivo As Global.System.Data.DataColumn
        
        Private columnPuntuacion As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnPuntajeMaximo As Global.System.Data.DataColumn
        
        Private columnIdAnexo As Global.System.Data.DataColumn
        
        Private columnPuntuacionResultado As Global.System.Data.DataColumn
        
        Private columnTipoResultado As Global.System.Data.DataColumn
        
        Private columnPuntuacionInicial As Global.System.Data.DataColumn
        
        Private columnDescripcionResultado As Global.System.Data.DataColumn
        
        Private columnPuntuacionMinima As Global.System.Data.DataColumn
        
        Private columnTextoVacio As Global.System.Data.DataColumn
        
        Private columnCuantitativa As Global.System.Data.DataColumn
        
        Private columnMaximo As Global.System.Data.DataColumn
        
        Private columnSegAntiguedad As Global.System.Data.DataColumn
        
        Private columnMinimo As Global.System.Data.DataColumn
        
        Private columnMinAntiguedad As Global.System.Data.DataColumn
        
        Private columnMalo As Global.System.Data.DataColumn
        
        Private columnDeficiente As Global.System.Data.DataColumn
        
        Private columnMedioMalo As Global.System.Data.DataColumn
        
        Private columnFalloFrecuente As Global.System.Data.DataColumn
        
        Private columnRegular As Global.System.Data.DataColumn
        
        Private columnModa As Global.System.Data.DataColumn
        
        Private columnBuenoMedio As Global.System.Data.DataColumn
        
        Private columnEstable As Global.System.Data.DataColumn
        
        Private columnFechasNuevas As Global.System.Data.DataColumn
        
        Private columnRevisionResponsiva As Global.System.Data.DataColumn
        
        Private columnRevisionRecepcionContablidad As Global.System.Data.DataColumn
        
        Private columnWebServiceValidarEn As Global.System.Data.DataColumn
        
        Private columnNotasCancelacionCfdi As Global.System.Data.DataColumn
        
        Private columnComplementosPagos As Global.System.Data.DataColumn
        
        Private columnRECOMENDACIONES_CREDITICIAS As Global.System.Data.DataColumn
        
        Private columnCONSIDERACIONES As Global.System.Data.DataColumn
        
        Private columnCONDICION_PAGA As Global.System.Data.DataColumn
        
        Private columnREPORTE_BURO_CREDITO As Global.System.Data.DataColumn
        
        Private columnFECHA_APERTURA As Global.System.Data.DataColumn
        
        Private columnGIRO_EMPRESA As Global.System.Data.DataColumn
        
        Private columnVALOR_AGREGADO As Global.System.Data.DataColumn
        
        Private columnRENTABILIDAD As Global.System.Data.DataColumn
        
        Private columnMOLDE_PROPIO As Global.System.Data.DataColumn
        
        Private columnCOMPARATIVO_CALIDAD As Global.System.Data.DataColumn
        
        Private columnHISTORIAL_PROVEEDOR As Global.System.Data.DataColumn
        
        Private columnVOLUMEN_PRODUCTOS As Global.System.Data.DataColumn
        
        Private columnUBICACION_GEOGRAFICA As Global.System.Data.DataColumn
        
        Private columnCOMUNICACION_RESPUESTA As Global.System.Data.DataColumn
        
        Private columnATENCION_URGENCIAS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes_Evaluaciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConsecutivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsecutivo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaEvaluacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEvaluacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PuntuacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntuacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PuntajeMaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntajeMaximo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdAnexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnexo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PuntuacionResultadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntuacionResultado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoResultadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoResultado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PuntuacionInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntuacionInicial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionResultadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionResultado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PuntuacionMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntuacionMinima
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextoVacioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoVacio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CuantitativaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuantitativa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SegAntiguedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegAntiguedad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MinAntiguedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAntiguedad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeficiente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MedioMaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioMalo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FalloFrecuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFalloFrecuente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RegularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegular
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ModaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BuenoMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuenoMedio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EstableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechasNuevasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechasNuevas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RevisionResponsivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionResponsiva
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RevisionRecepcionContablidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionRecepcionContablidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WebServiceValidarEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebServiceValidarEn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NotasCancelacionCfdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotasCancelacionCfdi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ComplementosPagosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementosPagos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RECOMENDACIONES_CREDITICIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECOMENDACIONES_CREDITICIAS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CONSIDERACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONSIDERACIONES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CONDICION_PAGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONDICION_PAGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property REPORTE_BURO_CREDITOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPORTE_BURO_CREDITO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FECHA_APERTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_APERTURA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GIRO_EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGIRO_EMPRESA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VALOR_AGREGADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_AGREGADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RENTABILIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRENTABILIDAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MOLDE_PROPIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOLDE_PROPIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COMPARATIVO_CALIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPARATIVO_CALIDAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HISTORIAL_PROVEEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHISTORIAL_PROVEEDOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VOLUMEN_PRODUCTOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUMEN_PRODUCTOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UBICACION_GEOGRAFICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUBICACION_GEOGRAFICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COMUNICACION_RESPUESTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMUNICACION_RESPUESTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ATENCION_URGENCIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATENCION_URGENCIAS
            End Get
        End Property

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Documentos_DatawareDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosDatawareRow)
        
        Private columnEjercicio As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnIdconcepto As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnSucursal As Global.System.Data.DataColumn
        
        Private columnConcepto As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnFechaDatatime As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnFechaCancelado As Global.System.Data.DataColumn
        
        Private columnNumParcialidad As Global.System.Data.DataColumn
        
        Private columnFechaCierre As Global.System.Data.DataColumn
        
        Private columnRfc As Global.System.Data.DataColumn
        
        Private columnReguimen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentos_Dataware"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EjercicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjercicio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdconceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdconcepto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSucursal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaDatatimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDatatime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaCanceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCancelado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumParcialidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumParcialidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCierre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RfcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReguimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReguimen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosDatawareRow
            Get
                Return CType(Me.Rows(index),DocumentosDatawareRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocumentos_DatawareRow(ByVal row As DocumentosDatawareRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocumentos_DatawareRow() As DocumentosDatawareRow
            Return CType(Me.NewRow,DocumentosDatawareRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Documentos_DatawareDataTable = CType(MyBase.Clone,Documentos_DatawareDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Documentos_DatawareDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEjercicio = MyBase.Columns("Ejercicio")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnIdconcepto = MyBase.Columns("Idconcepto")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnSucursal = MyBase.Columns("Sucursal")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnFechaDatatime = MyBase.Columns("FechaDatatime")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnFechaCancelado = MyBase.Columns("FechaCancelado")
            Me.columnNumParcialidad = MyBase.Columns("NumParcialidad")
            Me.columnFechaCierre = MyBase.Columns("FechaCierre")
            Me.columnRfc = MyBase.Columns("Rfc")
            Me.columnReguimen = MyBase.Columns("Reguimen")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEjercicio = New Global.System.Data.DataColumn("Ejercicio", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjercicio)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnIdconcepto = New Global.System.Data.DataColumn("Idconcepto", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdconcepto)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnSucursal = New Global.System.Data.DataColumn("Sucursal", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSucursal)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnFechaDatatime = New Global.System.Data.DataColumn("FechaDatatime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDatatime)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnFechaCancelado = New Global.System.Data.DataColumn("FechaCancelado", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCancelado)
            Me.columnNumParcialidad = New Global.System.Data.DataColumn("NumParcialidad", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumParcialidad)
            Me.columnFechaCierre = New Global.System.Data.DataColumn("FechaCierre", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCierre)
            Me.columnRfc = New Global.System.Data.DataColumn("Rfc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfc)
            Me.columnReguimen = New Global.System.Data.DataColumn("Reguimen", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReguimen)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentosDatawareRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentosDatawareRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class EstadoCuentaTercerosDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstadoCuentaTercerosRow)
        
        Private columnSts As Global.System.Data.DataColumn
        
        Private columnIdCaja As Global.System.Data.DataColumn
        
        Private columnIdCuenta As Global.System.Data.DataColumn
        
        Private columnIdCentroCosto As Global.System.Data.DataColumn
        
        Private columnMontoDebe As Global.System.Data.DataColumn
        
        Private columnMontoHaber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstadoCuentaTerceros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSts
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCaja
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCuenta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdCentroCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCentroCosto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontoDebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoDebe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontoHaberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoHaber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstadoCuentaTercerosRow
            Get
                Return CType(Me.Rows(index),EstadoCuentaTercerosRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddEstadoCuentaTercerosRow(ByVal row As EstadoCuentaTercerosRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewEstadoCuentaTercerosRow() As EstadoCuentaTercerosRow
            Return CType(Me.NewRow,EstadoCuentaTercerosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstadoCuentaTercerosDataTable = CType(MyBase.Clone,EstadoCuentaTercerosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstadoCuentaTercerosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSts = MyBase.Columns("Sts")
            Me.columnIdCaja = MyBase.Columns("IdCaja")
            Me.columnIdCuenta = MyBase.Columns("IdCuenta")
            Me.columnIdCentroCosto = MyBase.Columns("IdCentroCosto")
            Me.columnMontoDebe = MyBase.Columns("MontoDebe")
            Me.columnMontoHaber = MyBase.Columns("MontoHaber")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSts = New Global.System.Data.DataColumn("Sts", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSts)
            Me.columnIdCaja = New Global.System.Data.DataColumn("IdCaja", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCaja)
            Me.columnIdCuenta = New Global.System.Data.DataColumn("IdCuenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCuenta)
            Me.columnIdCentroCosto = New Global.System.Data.DataColumn("IdCentroCosto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCentroCosto)
            Me.columnMontoDebe = New Global.System.Data.DataColumn("MontoDebe", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoDebe)
            Me.columnMontoHaber = New Global.System.Data.DataColumn("MontoHaber", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoHaber)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstadoCuentaTercerosRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstadoCuentaTercerosRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InventarioTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventarioRow)
        
        Private columnCOD_INVENTARIO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION_INVENTARIO As Global.System.Data.DataColumn
        
        Private columnTIPO_INVENTARIO As Global.System.Data.DataColumn
        
        Private columnEXISTENCIAS As Global.System.Data.DataColumn
        
        Private columnINVENTARIO_MINIMO As Global.System.Data.DataColumn
        
        Private columnPAPELERIA As Global.System.Data.DataColumn
        
        Private columnCOD_PROVEEDOR As Global.System.Data.DataColumn
        
        Private columnFECHA_ULT_ENTRADA As Global.System.Data.DataColumn
        
        Private columnFECHA_ULT_SALIDA As Global.System.Data.DataColumn
        
        Private columnAUTORIZADO_CAJA As Global.System.Data.DataColumn
        
        Private columnPRECIO_MAQUILA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InventarioTbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COD_INVENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_INVENTARIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DESCRIPCION_INVENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION_INVENTARIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TIPO_INVENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_INVENTARIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EXISTENCIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXISTENCIAS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property INVENTARIO_MINIMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVENTARIO_MINIMO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PAPELERIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAPELERIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COD_PROVEEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_PROVEEDOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FECHA_ULT_ENTRADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_ULT_ENTRADA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FECHA_ULT_SALIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_ULT_SALIDA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUTORIZADO_CAJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUTORIZADO_CAJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRECIO_MAQUILAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRECIO_MAQUILA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InventarioRow
            Get
                Return CType(Me.Rows(index),InventarioRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddInventarioTblRow(ByVal row As InventarioRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewInventarioTblRow() As InventarioRow
            Return CType(Me.NewRow,InventarioRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InventarioTblDataTable = CType(MyBase.Clone,InventarioTblDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InventarioTblDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOD_INVENTARIO = MyBase.Columns("COD_INVENTARIO")
            Me.columnDESCRIPCION_INVENTARIO = MyBase.Columns("DESCRIPCION_INVENTARIO")
            Me.columnTIPO_INVENTARIO = MyBase.Columns("TIPO_INVENTARIO")
            Me.columnEXISTENCIAS = MyBase.Columns("EXISTENCIAS")
            Me.columnINVENTARIO_MINIMO = MyBase.Columns("INVENTARIO_MINIMO")
            Me.columnPAPELERIA = MyBase.Columns("PAPELERIA")
            Me.columnCOD_PROVEEDOR = MyBase.Columns("COD_PROVEEDOR")
            Me.columnFECHA_ULT_ENTRADA = MyBase.Columns("FECHA_ULT_ENTRADA")
            Me.columnFECHA_ULT_SALIDA = MyBase.Columns("FECHA_ULT_SALIDA")
            Me.columnAUTORIZADO_CAJA = MyBase.Columns("AUTORIZADO_CAJA")
            Me.columnPRECIO_MAQUILA = MyBase.Columns("PRECIO_MAQUILA")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOD_INVENTARIO = New Global.System.Data.DataColumn("COD_INVENTARIO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_INVENTARIO)
            Me.columnDESCRIPCION_INVENTARIO = New Global.System.Data.DataColumn("DESCRIPCION_INVENTARIO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION_INVENTARIO)
            Me.columnTIPO_INVENTARIO = New Global.System.Data.DataColumn("TIPO_INVENTARIO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_INVENTARIO)
            Me.columnEXISTENCIAS = New Global.System.Data.DataColumn("EXISTENCIAS", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXISTENCIAS)
            Me.columnINVENTARIO_MINIMO = New Global.System.Data.DataColumn("INVENTARIO_MINIMO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVENTARIO_MINIMO)
            Me.columnPAPELERIA = New Global.System.Data.DataColumn("PAPELERIA", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAPELERIA)
            Me.columnCOD_PROVEEDOR = New Global.System.Data.DataColumn("COD_PROVEEDOR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PROVEEDOR)
            Me.columnFECHA_ULT_ENTRADA = New Global.System.Data.DataColumn("FECHA_ULT_ENTRADA", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_ULT_ENTRADA)
            Me.columnFECHA_ULT_SALIDA = New Global.System.Data.DataColumn("FECHA_ULT_SALIDA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_ULT_SALIDA)
            Me.columnAUTORIZADO_CAJA = New Global.System.Data.DataColumn("AUTORIZADO_CAJA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUTORIZADO_CAJA)
            Me.columnPRECIO_MAQUILA = New Global.System.Data.DataColumn("PRECIO_MAQUILA", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRECIO_MAQUILA)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventarioRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventarioRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Productos_EquivalenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosEquivalenciasRow)
        
        Private columnKARDEX_ID As Global.System.Data.DataColumn
        
        Private columnPRODUCTO_DESCRIPCION As Global.System.Data.DataColumn
        
        Private columnPRODUCTO_EQUIVALENTE_ID As Global.System.Data.DataColumn
        
        Private columnPRODUCTO_EQUIVALENTE As Global.System.Data.DataColumn
        
        Private columnKARDEX_SUBPRODUCTO_CODIGO As Global.System.Data.DataColumn
        
        Private columnPRODUCTO_EQUIVALENTE_NOM_PRO As Global.System.Data.DataColumn
        
        Private columnCOSTO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Equivalencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KARDEX_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARDEX_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRODUCTO_DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO_DESCRIPCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRODUCTO_EQUIVALENTE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO_EQUIVALENTE_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRODUCTO_EQUIVALENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO_EQUIVALENTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KARDEX_SUBPRODUCTO_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARDEX_SUBPRODUCTO_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRODUCTO_EQUIVALENTE_NOM_PROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO_EQUIVALENTE_NOM_PRO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductosEquivalenciasRow
            Get
                Return CType(Me.Rows(index),ProductosEquivalenciasRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProductos_EquivalenciasRow(ByVal row As ProductosEquivalenciasRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductos_EquivalenciasRow() As ProductosEquivalenciasRow
            Return CType(Me.NewRow,ProductosEquivalenciasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Productos_EquivalenciasDataTable = CType(MyBase.Clone,Productos_EquivalenciasDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_EquivalenciasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKARDEX_ID = MyBase.Columns("KARDEX_ID")
            Me.columnPRODUCTO_DESCRIPCION = MyBase.Columns("PRODUCTO_DESCRIPCION")
            Me.columnPRODUCTO_EQUIVALENTE_ID = MyBase.Columns("PRODUCTO_EQUIVALENTE_ID")
            Me.columnPRODUCTO_EQUIVALENTE = MyBase.Columns("PRODUCTO_EQUIVALENTE")
            Me.columnKARDEX_SUBPRODUCTO_CODIGO = MyBase.Columns("KARDEX_SUBPRODUCTO_CODIGO")
            Me.columnPRODUCTO_EQUIVALENTE_NOM_PRO = MyBase.Columns("PRODUCTO_EQUIVALENTE_NOM_PRO")
            Me.columnCOSTO = MyBase.Columns("COSTO")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKARDEX_ID = New Global.System.Data.DataColumn("KARDEX_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARDEX_ID)
            Me.columnPRODUCTO_DESCRIPCION = New Global.System.Data.DataColumn("PRODUCTO_DESCRIPCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO_DESCRIPCION)
            Me.columnPRODUCTO_EQUIVALENTE_ID = New Global.System.Data.DataColumn("PRODUCTO_EQUIVALENTE_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO_EQUIVALENTE_ID)
            Me.columnPRODUCTO_EQUIVALENTE = New Global.System.Data.DataColumn("PRODUCTO_EQUIVALENTE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO_EQUIVALENTE)
            Me.columnKARDEX_SUBPRODUCTO_CODIGO = New Global.System.Data.DataColumn("KARDEX_SUBPRODUCTO_CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARDEX_SUBPRODUCTO_CODIGO)
            Me.columnPRODUCTO_EQUIVALENTE_NOM_PRO = New Global.System.Data.DataColumn("PRODUCTO_EQUIVALENTE_NOM_PRO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO_EQUIVALENTE_NOM_PRO)
            Me.columnCOSTO = New Global.System.Data.DataColumn("COSTO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOSTO)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductosEquivalenciasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductosEquivalenciasRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Productos_PromocionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosPromocionesRow)
        
        Private columnSts As Global.System.Data.DataColumn
        
        Private columnIdGrupo As Global.System.Data.DataColumn
        
        Private columnIdSubGrupo1 As Global.System.Data.DataColumn
        
        Private columnFechaRegistro As Global.System.Data.DataColumn
        
        Private columnFechaInicio As Global.System.Data.DataColumn
        
        Private columnFechaFin As Global.System.Data.DataColumn
        
        Private columnCantidadMinima As Global.System.Data.DataColumn
        
        Private columnPorcentajeComisionVendedor As Global.System.Data.DataColumn
        
        Private columnPorcentajeComisionTercer As Global.System.Data.DataColumn
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        Private columnFechaHoraModificacion As Global.System.Data.DataColumn
        
        Private columnIdListaPrecio As Global.System.Data.DataColumn
        
        Private columnFechaSincronizacion As Global.System.Data.DataColumn
        
        Private columnNoCompra As Global.System.Data.DataColumn
        
        Private columnIdProveedor As Global.System.Data.DataColumn
        
        Private columnIdFacturaCliente As Global.System.Data.DataColumn
        
        Private columnIdFacturaProveedor As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnIncluirTotal As Global.System.Data.DataColumn
        
        Private columnEsServicio As Global.System.Data.DataColumn
        
        Private columnAplicaComision As Global.System.Data.DataColumn
        
        Private columnDescontarInventario As Global.System.Data.DataColumn
        
        Private columnPermitirDescuento As Global.System.Data.DataColumn
        
        Private columnEsInventariable As Global.System.Data.DataColumn
        
        Private columnEsPromocion As Global.System.Data.DataColumn
        
        Private columnPowerMode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Promociones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSts
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdGrupo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdSubGrupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSubGrupo1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaRegistro
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMinima
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PorcentajeComisionVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeComisionVendedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PorcentajeComisionTercerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeComisionTercer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaHoraModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHoraModificacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdListaPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListaPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaSincronizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSincronizacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NoCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoCompra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdFacturaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdFacturaCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdFacturaProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdFacturaProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncluirTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncluirTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EsServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsServicio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicaComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicaComision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescontarInventarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontarInventario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PermitirDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitirDescuento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EsInventariableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsInventariable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EsPromocionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsPromocion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PowerModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPowerMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductosPromocionesRow
            Get
                Return CType(Me.Rows(index),ProductosPromocionesRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProductos_PromocionesRow(ByVal row As ProductosPromocionesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductos_PromocionesRow() As ProductosPromocionesRow
            Return CType(Me.NewRow,ProductosPromocionesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Productos_PromocionesDataTable = CType(MyBase.Clone,Productos_PromocionesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_PromocionesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSts = MyBase.Columns("Sts")
            Me.columnIdGrupo = MyBase.Columns("IdGrupo")
            Me.columnIdSubGrupo1 = MyBase.Columns("IdSubGrupo1")
            Me.columnFechaRegistro = MyBase.Columns("FechaRegistro")
            Me.columnFechaInicio = MyBase.Columns("FechaInicio")
            Me.columnFechaFin = MyBase.Columns("FechaFin")
            Me.columnCantidadMinima = MyBase.Columns("CantidadMinima")
            Me.columnPorcentajeComisionVendedor = MyBase.Columns("PorcentajeComisionVendedor")
            Me.columnPorcentajeComisionTercer = MyBase.Columns("PorcentajeComisionTercer")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnFechaHoraModificacion = MyBase.Columns("FechaHoraModificacion")
            Me.columnIdListaPrecio = MyBase.Columns("IdListaPrecio")
            Me.columnFechaSincronizacion = MyBase.Columns("FechaSincronizacion")
            Me.columnNoCompra = MyBase.Columns("NoCompra")
            Me.columnIdProveedor = MyBase.Columns("IdProveedor")
            Me.columnIdFacturaCliente = MyBase.Columns("IdFacturaCliente")
            Me.columnIdFacturaProveedor = MyBase.Columns("IdFacturaProveedor")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnIncluirTotal = MyBase.Columns("IncluirTotal")
            Me.columnEsServicio = MyBase.Columns("EsServicio")
            Me.columnAplicaComision = MyBase.Columns("AplicaComision")
            Me.columnDescontarInventario = MyBase.Columns("DescontarInventario")
            Me.columnPermitirDescuento = MyBase.Columns("PermitirDescuento")
            Me.columnEsInventariable = MyBase.Columns("EsInventariable")
            Me.columnEsPromocion = MyBase.Columns("EsPromocion")
            Me.columnPowerMode = MyBase.Columns("PowerMode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSts = New Global.System.Data.DataColumn("Sts", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSts)
            Me.columnIdGrupo = New Global.System.Data.DataColumn("IdGrupo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdGrupo)
            Me.columnIdSubGrupo1 = New Global.System.Data.DataColumn("IdSubGrupo1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSubGrupo1)
            Me.columnFechaRegistro = New Global.System.Data.DataColumn("FechaRegistro", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaRegistro)
            Me.columnFechaInicio = New Global.System.Data.DataColumn("FechaInicio", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicio)
            Me.columnFechaFin = New Global.System.Data.DataColumn("FechaFin", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFin)
            Me.columnCantidadMinima = New Global.System.Data.DataColumn("CantidadMinima", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMinima)
            Me.columnPorcentajeComisionVendedor = New Global.System.Data.DataColumn("PorcentajeComisionVendedor", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeComisionVendedor)
            Me.columnPorcentajeComisionTercer = New Global.System.Data.DataColumn("PorcentajeComisionTercer", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeComisionTercer)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnFechaHoraModificacion = New Global.System.Data.DataColumn("FechaHoraModificacion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHoraModificacion)
            Me.columnIdListaPrecio = New Global.System.Data.DataColumn("IdListaPrecio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListaPrecio)
            Me.columnFechaSincronizacion = New Global.System.Data.DataColumn("FechaSincronizacion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSincronizacion)
            Me.columnNoCompra = New Global.System.Data.DataColumn("NoCompra", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoCompra)
            Me.columnIdProveedor = New Global.System.Data.DataColumn("IdProveedor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProveedor)
            Me.columnIdFacturaCliente = New Global.System.Data.DataColumn("IdFacturaCliente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFacturaCliente)
            Me.columnIdFacturaProveedor = New Global.System.Data.DataColumn("IdFacturaProveedor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFacturaProveedor)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnIncluirTotal = New Global.System.Data.DataColumn("IncluirTotal", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncluirTotal)
            Me.columnEsServicio = New Global.System.Data.DataColumn("EsServicio", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsServicio)
            Me.columnAplicaComision = New Global.System.Data.DataColumn("AplicaComision", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicaComision)
            Me.columnDescontarInventario = New Global.System.Data.DataColumn("DescontarInventario", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontarInventario)
            Me.columnPermitirDescuento = New Global.System.Data.DataColumn("PermitirDescuento", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitirDescuento)
            Me.columnEsInventariable = New Global.System.Data.DataColumn("EsInventariable", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsInventariable)
            Me.columnEsPromocion = New Global.System.Data.DataColumn("EsPromocion", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsPromocion)
            Me.columnPowerMode = New Global.System.Data.DataColumn("PowerMode", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerMode)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductosPromocionesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductosPromocionesRow)
        End Function

    End Class
    
    Partial Public Class Productos_SubProductosDataTable
        
        Private columnKARDEX_ID As Global.System.Data.DataColumn
        
        Private columnPRODUCTO_DESCRIPCION As Global.System.Data.DataColumn
        
        Private columnSUBPRODUCTO_DESCRIPCION As Global.System.Data.DataColumn
        
        Private columnNECESIDAD As Global.System.Data.DataColumn
        
        Private columnMODELO As Global.System.Data.DataColumn
        
        Private columnSERIE As Global.System.Data.DataColumn
        
        Private columnMOTOR As Global.System.Data.DataColumn
        
        Private columnTRANSMISION As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnKARDEX_SUBPRODUCTO_CODIGO As Global.System.Data.DataColumn
        
        Private columnOPERACION_ID As Global.System.Data.DataColumn
        
        Private columnSUBPRODUCTO_DESCRIPCION_2 As Global.System.Data.DataColumn
        
        Private columnDATO1 As Global.System.Data.DataColumn
        
        Private columnDATO2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KARDEX_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARDEX_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PRODUCTO_DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO_DESCRIPCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SUBPRODUCTO_DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBPRODUCTO_DESCRIPCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NECESIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNECESIDAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MODELOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODELO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SERIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MOTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TRANSMISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSMISION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KARDEX_SUBPRODUCTO_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARDEX_SUBPRODUCTO_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OPERACION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERACION_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SUBPRODUCTO_DESCRIPCION_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBPRODUCTO_DESCRIPCION_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATO1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATO2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Productos_SubProductosRow
            Get
                Return CType(Me.Rows(index),Productos_SubProductosRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProductos_SubProductosRow(ByVal row As Productos_SubProductosRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductos_SubProductosRow() As Productos_SubProductosRow
            Return CType(Me.NewRow,Productos_SubProductosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Productos_SubProductosDataTable = CType(MyBase.Clone,Productos_SubProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_SubProductosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDSubProducto = MyBase.Columns("IDSubProducto")
            Me.columnIDProducto = MyBase.Columns("IDProducto")
            Me.columnIDProductoRelacionado = MyBase.Columns("IDProductoRelacionado")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnTipoRelacion = MyBase.Columns("TipoRelacion")
            Me.columnComentario = MyBase.Columns("Comentario")
            Me.columnVBCode = MyBase.Columns("VBCode")
            Me.columnSQLCode = MyBase.Columns("SQLCode")
            Me.columnCostoTotal = MyBase.Columns("CostoTotal")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnClasificacion = MyBase.Columns("Clasificacion")
            Me.columnClasificacion2 = MyBase.Columns("Clasificacion2")
            Me.columnPrecioVenta = MyBase.Columns("PrecioVenta")
            Me.columnMargen = MyBase.Columns("Margen")
            Me.columnKARDEX_ID = MyBase.Columns("KARDEX_ID")
            Me.columnPRODUCTO_DESCRIPCION = MyBase.Columns("PRODUCTO_DESCRIPCION")
            Me.columnSUBPRODUCTO_DESCRIPCION = MyBase.Columns("SUBPRODUCTO_DESCRIPCION")
            Me.columnNECESIDAD = MyBase.Columns("NECESIDAD")
            Me.columnMODELO = MyBase.Columns("MODELO")
            Me.columnSERIE = MyBase.Columns("SERIE")
            Me.columnMOTOR = MyBase.Columns("MOTOR")
            Me.columnTRANSMISION = MyBase.Columns("TRANSMISION")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnKARDEX_SUBPRODUCTO_CODIGO = MyBase.Columns("KARDEX_SUBPRODUCTO_CODIGO")
            Me.columnOPERACION_ID = MyBase.Columns("OPERACION_ID")
            Me.columnSUBPRODUCTO_DESCRIPCION_2 = MyBase.Columns("SUBPRODUCTO_DESCRIPCION_2")
            Me.columnDATO1 = MyBase.Columns("DATO1")
            Me.columnDATO2 = MyBase.Columns("DATO2")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDSubProducto = New Global.System.Data.DataColumn("IDSubProducto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSubProducto)
            Me.columnIDProducto = New Global.System.Data.DataColumn("IDProducto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProducto)
            Me.columnIDProductoRelacionado = New Global.System.Data.DataColumn("IDProductoRelacionado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProductoRelacionado)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnTipoRelacion = New Global.System.Data.DataColumn("TipoRelacion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRelacion)
            Me.columnComentario = New Global.System.Data.DataColumn("Comentario", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario)
            Me.columnVBCode = New Global.System.Data.DataColumn("VBCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCode)
            Me.columnSQLCode = New Global.System.Data.DataColumn("SQLCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQLCode)
            Me.columnCostoTotal = New Global.System.Data.DataColumn("CostoTotal", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoTotal)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnClasificacion = New Global.System.Data.DataColumn("Clasificacion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion)
            Me.columnClasificacion2 = New Global.System.Data.DataColumn("Clasificacion2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion2)
            Me.columnPrecioVenta = New Global.System.Data.DataColumn("PrecioVenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVenta)
            Me.columnMargen = New Global.System.Data.DataColumn("Margen", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargen)
            Me.columnKARDEX_ID = New Global.System.Data.DataColumn("KARDEX_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARDEX_ID)
            Me.columnPRODUCTO_DESCRIPCION = New Global.System.Data.DataColumn("PRODUCTO_DESCRIPCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO_DESCRIPCION)
            Me.columnSUBPRODUCTO_DESCRIPCION = New Global.System.Data.DataColumn("SUBPRODUCTO_DESCRIPCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBPRODUCTO_DESCRIPCION)
            Me.columnNECESIDAD = New Global.System.Data.DataColumn("NECESIDAD", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNECESIDAD)
            Me.columnMODELO = New Global.System.Data.DataColumn("MODELO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODELO)
            Me.columnSERIE = New Global.System.Data.DataColumn("SERIE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIE)
            Me.columnMOTOR = New Global.System.Data.DataColumn("MOTOR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTOR)
            Me.columnTRANSMISION = New Global.System.Data.DataColumn("TRANSMISION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSMISION)
            Me.columnTONELADAS = New Global.System.Data.DataColumn("TONELADAS", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONELADAS)
            Me.columnKARDEX_SUBPRODUCTO_CODIGO = New Global.System.Data.DataColumn("KARDEX_SUBPRODUCTO_CODIGO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARDEX_SUBPRODUCTO_CODIGO)
            Me.columnOPERACION_ID = New Global.System.Data.DataColumn("OPERACION_ID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERACION_ID)
            Me.columnSUBPRODUCTO_DESCRIPCION_2 = New Global.System.Data.DataColumn("SUBPRODUCTO_DESCRIPCION_2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBPRODUCTO_DESCRIPCION_2)
            Me.columnDATO1 = New Global.System.Data.DataColumn("DATO1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATO1)
            Me.columnDATO2 = New Global.System.Data.DataColumn("DATO2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATO2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Productos_SubProductosRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Productos_SubProductosRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RelacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelacionesRow)
        
        Private columnSts As Global.System.Data.DataColumn
        
        Private columnIdRelacion As Global.System.Data.DataColumn
        
        Private columnIdEmpresa As Global.System.Data.DataColumn
        
        Private columnIdTercero As Global.System.Data.DataColumn
        
        Private columnIdOficial As Global.System.Data.DataColumn
        
        Private columnRelacion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Relaciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSts
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdRelacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRelacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmpresa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdTerceroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTercero
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdOficialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOficial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RelacionesRow
            Get
                Return CType(Me.Rows(index),RelacionesRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRelacionesRow(ByVal row As RelacionesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRelacionesRow() As RelacionesRow
            Return CType(Me.NewRow,RelacionesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RelacionesDataTable = CType(MyBase.Clone,RelacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RelacionesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSts = MyBase.Columns("Sts")
            Me.columnIdRelacion = MyBase.Columns("IdRelacion")
            Me.columnIdEmpresa = MyBase.Columns("IdEmpresa")
            Me.columnIdTercero = MyBase.Columns("IdTercero")
            Me.columnIdOficial = MyBase.Columns("IdOficial")
            Me.columnRelacion = MyBase.Columns("Relacion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSts = New Global.System.Data.DataColumn("Sts", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSts)
            Me.columnIdRelacion = New Global.System.Data.DataColumn("IdRelacion", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRelacion)
            Me.columnIdEmpresa = New Global.System.Data.DataColumn("IdEmpresa", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmpresa)
            Me.columnIdTercero = New Global.System.Data.DataColumn("IdTercero", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTercero)
            Me.columnIdOficial = New Global.System.Data.DataColumn("IdOficial", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdOficial)
            Me.columnRelacion = New Global.System.Data.DataColumn("Relacion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelacion)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RelacionesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RelacionesRow)
        End Function

    End Class
    
    Partial Public Class EstadoCuentaTercerosRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._estadoCuentaTercerosTable = CType(Me.Table,EstadoCuentaTercerosDataTable)
        End Sub

    End Class
    
    Public Delegate Sub ClienteEvaluacionRowChangeHandler(ByVal sender As Object, ByVal e As Clientes_EvaluacionesRowChangeEvent)
    
    Public Delegate Sub Productos_SubProductosRowChangeEventHandler(ByVal sender As Object, ByVal e As Productos_SubProductosRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Clientes_EvaluacionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClientEvaluationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ClientEvaluationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ClientEvaluationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Productos_SubProductosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Productos_SubProductosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As Productos_SubProductosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As Productos_SubProductosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Productos_SubProductosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitTableNamespace()
            'Which namespace the table takes is unknown; it keeps the DataSet's.
        End Sub
    End Class
    
End Class
End Namespace
