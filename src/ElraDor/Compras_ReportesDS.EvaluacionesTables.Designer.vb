Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Compras_ReportesDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Clientes_EvaluacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientEvaluationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDEvaluacion = New Global.System.Data.DataColumn("ID_Evaluacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEvaluacion)
            Me.columnTipoEvaluacion = New Global.System.Data.DataColumn("Tipo_Evaluacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEvaluacion)
            Me.columnFechaEvaluacion = New Global.System.Data.DataColumn("Fecha_Evaluacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEvaluacion)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnValor1 = New Global.System.Data.DataColumn("Valor1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor1)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnValor2 = New Global.System.Data.DataColumn("Valor2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor2)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnValor3 = New Global.System.Data.DataColumn("Valor3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor3)
            Me.columnNValor3 = New Global.System.Data.DataColumn("NValor3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnValor4 = New Global.System.Data.DataColumn("Valor4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor4)
            Me.columnNValor4 = New Global.System.Data.DataColumn("NValor4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor4)
            Me.columnValor5 = New Global.System.Data.DataColumn("Valor5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor5)
            Me.columnNValor = New Global.System.Data.DataColumn("NValor5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor)
            Me.columnIDCliente = New Global.System.Data.DataColumn("ID_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnValor6 = New Global.System.Data.DataColumn("Valor6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor6)
            Me.columnNValor6 = New Global.System.Data.DataColumn("NValor6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor6)
            Me.columnValor7 = New Global.System.Data.DataColumn("Valor7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor7)
            Me.columnNValor7 = New Global.System.Data.DataColumn("NValor7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor7)
            Me.columnValor8 = New Global.System.Data.DataColumn("Valor8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor8)
            Me.columnNValor8 = New Global.System.Data.DataColumn("NValor8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor8)
            Me.columnValor9 = New Global.System.Data.DataColumn("Valor9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor9)
            Me.columnNValor9 = New Global.System.Data.DataColumn("NValor9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor9)
            Me.columnValor10 = New Global.System.Data.DataColumn("Valor10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor10)
            Me.columnNValor10 = New Global.System.Data.DataColumn("NValor10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor10)
            Me.columnEvaluadoPor = New Global.System.Data.DataColumn("Evaluado_Por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvaluadoPor)
            Me.columnBValor10 = New Global.System.Data.DataColumn("BValor10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor10)
            Me.columnBValor9 = New Global.System.Data.DataColumn("BValor9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor9)
            Me.columnBValor8 = New Global.System.Data.DataColumn("BValor8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor8)
            Me.columnBValor7 = New Global.System.Data.DataColumn("BValor7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor7)
            Me.columnBValor6 = New Global.System.Data.DataColumn("BValor6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor6)
            Me.columnBValor5 = New Global.System.Data.DataColumn("BValor5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor5)
            Me.columnBValor4 = New Global.System.Data.DataColumn("BValor4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor4)
            Me.columnBValor3 = New Global.System.Data.DataColumn("BValor3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor3)
            Me.columnBValor2 = New Global.System.Data.DataColumn("BValor2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor2)
            Me.columnBValor1 = New Global.System.Data.DataColumn("BValor1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor1)
            Me.columnBValor = New Global.System.Data.DataColumn("BValor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor)
            Me.columnNValor11 = New Global.System.Data.DataColumn("NValor11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor11)
            Me.columnNValor12 = New Global.System.Data.DataColumn("NValor12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor12)
            Me.columnNValor13 = New Global.System.Data.DataColumn("NValor13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor13)
            Me.columnNValor14 = New Global.System.Data.DataColumn("NValor14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor14)
            Me.columnNValor15 = New Global.System.Data.DataColumn("NValor15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor15)
            Me.columnNValor16 = New Global.System.Data.DataColumn("NValor16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor16)
            Me.columnNValor17 = New Global.System.Data.DataColumn("NValor17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor17)
            Me.columnNValor18 = New Global.System.Data.DataColumn("NValor18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor18)
            Me.columnNValor19 = New Global.System.Data.DataColumn("NValor19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor19)
            Me.columnNValor20 = New Global.System.Data.DataColumn("NValor20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDEvaluacion}, true))
            Me.columnIDEvaluacion.AutoIncrement = true
            Me.columnIDEvaluacion.AutoIncrementSeed = -1
            Me.columnIDEvaluacion.AutoIncrementStep = -1
            Me.columnIDEvaluacion.AllowDBNull = false
            Me.columnIDEvaluacion.ReadOnly = true
            Me.columnIDEvaluacion.Unique = true
            Me.columnValor1.MaxLength = 50
            Me.columnValor2.MaxLength = 50
            Me.columnValor3.MaxLength = 50
            Me.columnValor4.MaxLength = 50
            Me.columnValor5.MaxLength = 50
            Me.columnValor6.MaxLength = 50
            Me.columnValor7.MaxLength = 50
            Me.columnValor8.MaxLength = 50
            Me.columnValor9.MaxLength = 50
            Me.columnValor10.MaxLength = 50
            Me.columnEvaluadoPor.MaxLength = 50
            Me.columnConsecutivo = New Global.System.Data.DataColumn("Consecutivo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsecutivo)
            Me.columnPuntuacion = New Global.System.Data.DataColumn("Puntuacion", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntuacion)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnPuntajeMaximo = New Global.System.Data.DataColumn("PuntajeMaximo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntajeMaximo)
            Me.columnIdAnexo = New Global.System.Data.DataColumn("IdAnexo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnexo)
            Me.columnPuntuacionResultado = New Global.System.Data.DataColumn("PuntuacionResultado", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntuacionResultado)
            Me.columnTipoResultado = New Global.System.Data.DataColumn("TipoResultado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoResultado)
            Me.columnPuntuacionInicial = New Global.System.Data.DataColumn("PuntuacionInicial", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntuacionInicial)
            Me.columnDescripcionResultado = New Global.System.Data.DataColumn("DescripcionResultado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionResultado)
            Me.columnPuntuacionMinima = New Global.System.Data.DataColumn("PuntuacionMinima", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntuacionMinima)
            Me.columnTextoVacio = New Global.System.Data.DataColumn("TextoVacio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoVacio)
            Me.columnCuantitativa = New Global.System.Data.DataColumn("Cuantitativa", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuantitativa)
            Me.columnMaximo = New Global.System.Data.DataColumn("Maximo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximo)
            Me.columnSegAntiguedad = New Global.System.Data.DataColumn("SegAntiguedad", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegAntiguedad)
            Me.columnMinimo = New Global.System.Data.DataColumn("Minimo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimo)
            Me.columnMinAntiguedad = New Global.System.Data.DataColumn("MinAntiguedad", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAntiguedad)
            Me.columnMalo = New Global.System.Data.DataColumn("Malo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalo)
            Me.columnDeficiente = New Global.System.Data.DataColumn("Deficiente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeficiente)
            Me.columnMedioMalo = New Global.System.Data.DataColumn("MedioMalo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioMalo)
            Me.columnFalloFrecuente = New Global.System.Data.DataColumn("FalloFrecuente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFalloFrecuente)
            Me.columnRegular = New Global.System.Data.DataColumn("Regular", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegular)
            Me.columnModa = New Global.System.Data.DataColumn("Moda", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModa)
            Me.columnBuenoMedio = New Global.System.Data.DataColumn("BuenoMedio", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuenoMedio)
            Me.columnEstable = New Global.System.Data.DataColumn("Estable", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstable)
            Me.columnFechasNuevas = New Global.System.Data.DataColumn("FechasNuevas", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechasNuevas)
            Me.columnRevisionResponsiva = New Global.System.Data.DataColumn("RevisionResponsiva", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionResponsiva)
            Me.columnRevisionRecepcionContablidad = New Global.System.Data.DataColumn("RevisionRecepcionContablidad", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionRecepcionContablidad)
            Me.columnWebServiceValidarEn = New Global.System.Data.DataColumn("WebServiceValidarEn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebServiceValidarEn)
            Me.columnNotasCancelacionCfdi = New Global.System.Data.DataColumn("NotasCancelacionCfdi", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotasCancelacionCfdi)
            Me.columnComplementosPagos = New Global.System.Data.DataColumn("ComplementosPagos", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementosPagos)
            Me.columnRECOMENDACIONES_CREDITICIAS = New Global.System.Data.DataColumn("RECOMENDACIONES_CREDITICIAS", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECOMENDACIONES_CREDITICIAS)
            Me.columnCONSIDERACIONES = New Global.System.Data.DataColumn("CONSIDERACIONES", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONSIDERACIONES)
            Me.columnCONDICION_PAGA = New Global.System.Data.DataColumn("CONDICION_PAGA", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONDICION_PAGA)
            Me.columnREPORTE_BURO_CREDITO = New Global.System.Data.DataColumn("REPORTE_BURO_CREDITO", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPORTE_BURO_CREDITO)
            Me.columnFECHA_APERTURA = New Global.System.Data.DataColumn("FECHA_APERTURA", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_APERTURA)
            Me.columnGIRO_EMPRESA = New Global.System.Data.DataColumn("GIRO_EMPRESA", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGIRO_EMPRESA)
            Me.columnVALOR_AGREGADO = New Global.System.Data.DataColumn("VALOR_AGREGADO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_AGREGADO)
            Me.columnRENTABILIDAD = New Global.System.Data.DataColumn("RENTABILIDAD", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRENTABILIDAD)
            Me.columnMOLDE_PROPIO = New Global.System.Data.DataColumn("MOLDE_PROPIO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOLDE_PROPIO)
            Me.columnCOMPARATIVO_CALIDAD = New Global.System.Data.DataColumn("COMPARATIVO_CALIDAD", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPARATIVO_CALIDAD)
            Me.columnHISTORIAL_PROVEEDOR = New Global.System.Data.DataColumn("HISTORIAL_PROVEEDOR", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORIAL_PROVEEDOR)
            Me.columnVOLUMEN_PRODUCTOS = New Global.System.Data.DataColumn("VOLUMEN_PRODUCTOS", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUMEN_PRODUCTOS)
            Me.columnUBICACION_GEOGRAFICA = New Global.System.Data.DataColumn("UBICACION_GEOGRAFICA", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUBICACION_GEOGRAFICA)
            Me.columnCOMUNICACION_RESPUESTA = New Global.System.Data.DataColumn("COMUNICACION_RESPUESTA", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMUNICACION_RESPUESTA)
            Me.columnATENCION_URGENCIAS = New Global.System.Data.DataColumn("ATENCION_URGENCIAS", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATENCION_URGENCIAS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientes_EvaluacionesRow() As ClientEvaluationRow
            Return CType(Me.NewRow,ClientEvaluationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientEvaluationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientEvaluationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RowChangedEvent) Is Nothing) Then
                RaiseEvent RowChanged(Me, New Clientes_EvaluacionesRowChangeEvent(CType(e.Row,ClientEvaluationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RowChangingEvent) Is Nothing) Then
                RaiseEvent RowChanging(Me, New Clientes_EvaluacionesRowChangeEvent(CType(e.Row,ClientEvaluationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RowDeletedEvent) Is Nothing) Then
                RaiseEvent RowDeleted(Me, New Clientes_EvaluacionesRowChangeEvent(CType(e.Row,ClientEvaluationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RowDeletingEvent) Is Nothing) Then
                RaiseEvent RowDeleting(Me, New Clientes_EvaluacionesRowChangeEvent(CType(e.Row,ClientEvaluationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddClientes_EvaluacionesRow(ByVal row As ClientEvaluationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Compras_ReportesDS = New Compras_ReportesDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Clientes_EvaluacionesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Productos_SubProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Productos_SubProductosRow)
        
        Private columnIDSubProducto As Global.System.Data.DataColumn
        
        Private columnIDProducto As Global.System.Data.DataColumn
        
        Private columnIDProductoRelacionado As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnTipoRelacion As Global.System.Data.DataColumn
        
        Private columnComentario As Global.System.Data.DataColumn
        
        Private columnVBCode As Global.System.Data.DataColumn
        
        Private columnSQLCode As Global.System.Data.DataColumn
        
        Private columnCostoTotal As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnClasificacion As Global.System.Data.DataColumn
        
        Private columnClasificacion2 As Global.System.Data.DataColumn
        
        Private columnPrecioVenta As Global.System.Data.DataColumn
        
        Private columnMargen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(true)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initNamespace As Boolean)
            MyBase.New
            Me.TableName = "Productos_SubProductos"
            Me.BeginInit
            Me.InitClass
            If initNamespace Then
                Me.InitTableNamespace
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDSubProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSubProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDProductoRelacionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProductoRelacionado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoRelacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRelacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VBCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SQLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoTotal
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
        Public ReadOnly Property ClasificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Clasificacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasificacion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MargenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Productos_SubProductosRowChanging As Productos_SubProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Productos_SubProductosRowChanged As Productos_SubProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Productos_SubProductosRowDeleting As Productos_SubProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Productos_SubProductosRowDeleted As Productos_SubProductosRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
