Namespace ElraDor
Partial Public Class Compras_ReportesDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Clientes_EvaluacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientEvaluationRow)
        
        Private columnIDEvaluacion As Global.System.Data.DataColumn
        
        Private columnTipoEvaluacion As Global.System.Data.DataColumn
        
        Private columnFechaEvaluacion As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnValor4 As Global.System.Data.DataColumn
        
        Private columnNValor4 As Global.System.Data.DataColumn
        
        Private columnValor5 As Global.System.Data.DataColumn
        
        Private columnNValor As Global.System.Data.DataColumn
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnValor6 As Global.System.Data.DataColumn
        
        Private columnNValor6 As Global.System.Data.DataColumn
        
        Private columnValor7 As Global.System.Data.DataColumn
        
        Private columnNValor7 As Global.System.Data.DataColumn
        
        Private columnValor8 As Global.System.Data.DataColumn
        
        Private columnNValor8 As Global.System.Data.DataColumn
        
        Private columnValor9 As Global.System.Data.DataColumn
        
        Private columnNValor9 As Global.System.Data.DataColumn
        
        Private columnValor10 As Global.System.Data.DataColumn
        
        Private columnNValor10 As Global.System.Data.DataColumn
        
        Private columnEvaluadoPor As Global.System.Data.DataColumn
        
        Private columnBValor10 As Global.System.Data.DataColumn
        
        Private columnBValor9 As Global.System.Data.DataColumn
        
        Private columnBValor8 As Global.System.Data.DataColumn
        
        Private columnBValor7 As Global.System.Data.DataColumn
        
        Private columnBValor6 As Global.System.Data.DataColumn
        
        Private columnBValor5 As Global.System.Data.DataColumn
        
        Private columnBValor4 As Global.System.Data.DataColumn
        
        Private columnBValor3 As Global.System.Data.DataColumn
        
        Private columnBValor2 As Global.System.Data.DataColumn
        
        Private columnBValor1 As Global.System.Data.DataColumn
        
        Private columnBValor As Global.System.Data.DataColumn
        
        Private columnNValor11 As Global.System.Data.DataColumn
        
        Private columnNValor12 As Global.System.Data.DataColumn
        
        Private columnNValor13 As Global.System.Data.DataColumn
        
        Private columnNValor14 As Global.System.Data.DataColumn
        
        Private columnNValor15 As Global.System.Data.DataColumn
        
        Private columnNValor16 As Global.System.Data.DataColumn
        
        Private columnNValor17 As Global.System.Data.DataColumn
        
        Private columnNValor18 As Global.System.Data.DataColumn
        
        Private columnNValor19 As Global.System.Data.DataColumn
        
        Private columnNValor20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NValor17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNValor17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NValor18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNValor18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NValor19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNValor19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NValor20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNValor20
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientEvaluationRow
            Get
                Return CType(Me.Rows(index),ClientEvaluationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As ClienteEvaluacionRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As ClienteEvaluacionRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As ClienteEvaluacionRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As ClienteEvaluacionRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ClientEvaluationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRow( _
                    ByVal TipoEvaluacion As Integer,  _
                    ByVal FechaEvaluacion As Date,  _
                    ByVal Version As Double,  _
                    ByVal Valor1 As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal Valor2 As String,  _
                    ByVal NValor2 As Double,  _
                    ByVal Valor3 As String,  _
                    ByVal NValor3 As Double,  _
                    ByVal Valor4 As String,  _
                    ByVal NValor4 As Double,  _
                    ByVal Valor5 As String,  _
                    ByVal NValor As Double,  _
                    ByVal IDCliente As Integer,  _
                    ByVal Valor6 As String,  _
                    ByVal NValor6 As Double,  _
                    ByVal Valor7 As String,  _
                    ByVal NValor7 As Double,  _
                    ByVal Valor8 As String,  _
                    ByVal NValor8 As Double,  _
                    ByVal Valor9 As String,  _
                    ByVal NValor9 As Double,  _
                    ByVal Valor10 As String,  _
                    ByVal NValor10 As Double,  _
                    ByVal EvaluadoPor As String,  _
                    ByVal BValor10 As Boolean,  _
                    ByVal BValor9 As Boolean,  _
                    ByVal BValor8 As Boolean,  _
                    ByVal BValor7 As Boolean,  _
                    ByVal BValor6 As Boolean,  _
                    ByVal BValor5 As Boolean,  _
                    ByVal BValor4 As Boolean,  _
                    ByVal BValor3 As Boolean,  _
                    ByVal BValor2 As Boolean,  _
                    ByVal BValor1 As Boolean,  _
                    ByVal BValor As Boolean,  _
                    ByVal NValor11 As Double,  _
                    ByVal NValor12 As Double,  _
                    ByVal NValor13 As Double,  _
                    ByVal NValor14 As Double,  _
                    ByVal NValor15 As Double,  _
                    ByVal NValor16 As Double,  _
                    ByVal NValor17 As Double,  _
                    ByVal NValor18 As Double,  _
                    ByVal NValor19 As Double,  _
                    ByVal NValor20 As Double) As ClientEvaluationRow
            Dim rowClientes_EvaluacionesRow As ClientEvaluationRow = CType(Me.NewRow,ClientEvaluationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoEvaluacion, FechaEvaluacion, Version, Valor1, NValor1, Valor2, NValor2, Valor3, NValor3, Valor4, NValor4, Valor5, NValor, IDCliente, Valor6, NValor6, Valor7, NValor7, Valor8, NValor8, Valor9, NValor9, Valor10, NValor10, EvaluadoPor, BValor10, BValor9, BValor8, BValor7, BValor6, BValor5, BValor4, BValor3, BValor2, BValor1, BValor, NValor11, NValor12, NValor13, NValor14, NValor15, NValor16, NValor17, NValor18, NValor19, NValor20}
            rowClientes_EvaluacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientes_EvaluacionesRow)
            Return rowClientes_EvaluacionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDEvaluacion(ByVal IDEvaluacion As Integer) As ClientEvaluationRow
            Return CType(Me.Rows.Find(New Object() {IDEvaluacion}),ClientEvaluationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Clientes_EvaluacionesDataTable = CType(MyBase.Clone,Clientes_EvaluacionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Clientes_EvaluacionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDEvaluacion = MyBase.Columns("IDEvaluacion")
            Me.columnTipoEvaluacion = MyBase.Columns("TipoEvaluacion")
            Me.columnFechaEvaluacion = MyBase.Columns("FechaEvaluacion")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnValor1 = MyBase.Columns("Valor1")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnValor2 = MyBase.Columns("Valor2")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnValor3 = MyBase.Columns("Valor3")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnValor4 = MyBase.Columns("Valor4")
            Me.columnNValor4 = MyBase.Columns("NValor4")
            Me.columnValor5 = MyBase.Columns("Valor5")
            Me.columnNValor = MyBase.Columns("NValor")
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnValor6 = MyBase.Columns("Valor6")
            Me.columnNValor6 = MyBase.Columns("NValor6")
            Me.columnValor7 = MyBase.Columns("Valor7")
            Me.columnNValor7 = MyBase.Columns("NValor7")
            Me.columnValor8 = MyBase.Columns("Valor8")
            Me.columnNValor8 = MyBase.Columns("NValor8")
            Me.columnValor9 = MyBase.Columns("Valor9")
            Me.columnNValor9 = MyBase.Columns("NValor9")
            Me.columnValor10 = MyBase.Columns("Valor10")
            Me.columnNValor10 = MyBase.Columns("NValor10")
            Me.columnEvaluadoPor = MyBase.Columns("EvaluadoPor")
            Me.columnBValor10 = MyBase.Columns("BValor10")
            Me.columnBValor9 = MyBase.Columns("BValor9")
            Me.columnBValor8 = MyBase.Columns("BValor8")
            Me.columnBValor7 = MyBase.Columns("BValor7")
            Me.columnBValor6 = MyBase.Columns("BValor6")
            Me.columnBValor5 = MyBase.Columns("BValor5")
            Me.columnBValor4 = MyBase.Columns("BValor4")
            Me.columnBValor3 = MyBase.Columns("BValor3")
            Me.columnBValor2 = MyBase.Columns("BValor2")
            Me.columnBValor1 = MyBase.Columns("BValor1")
            Me.columnBValor = MyBase.Columns("BValor")
            Me.columnNValor11 = MyBase.Columns("NValor11")
            Me.columnNValor12 = MyBase.Columns("NValor12")
            Me.columnNValor13 = MyBase.Columns("NValor13")
            Me.columnNValor14 = MyBase.Columns("NValor14")
            Me.columnNValor15 = MyBase.Columns("NValor15")
            Me.columnNValor16 = MyBase.Columns("NValor16")
            Me.columnNValor17 = MyBase.Columns("NValor17")
            Me.columnNValor18 = MyBase.Columns("NValor18")
            Me.columnNValor19 = MyBase.Columns("NValor19")
            Me.columnNValor20 = MyBase.Columns("NValor20")
            Me.columnConsecutivo = MyBase.Columns("Consecutivo")
            Me.columnPuntuacion = MyBase.Columns("Puntuacion")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnPuntajeMaximo = MyBase.Columns("PuntajeMaximo")
            Me.columnIdAnexo = MyBase.Columns("IdAnexo")
            Me.columnPuntuacionResultado = MyBase.Columns("PuntuacionResultado")
            Me.columnTipoResultado = MyBase.Columns("TipoResultado")
            Me.columnPuntuacionInicial = MyBase.Columns("PuntuacionInicial")
            Me.columnDescripcionResultado = MyBase.Columns("DescripcionResultado")
            Me.columnPuntuacionMinima = MyBase.Columns("PuntuacionMinima")
            Me.columnTextoVacio = MyBase.Columns("TextoVacio")
            Me.columnCuantitativa = MyBase.Columns("Cuantitativa")
            Me.columnMaximo = MyBase.Columns("Maximo")
            Me.columnSegAntiguedad = MyBase.Columns("SegAntiguedad")
            Me.columnMinimo = MyBase.Columns("Minimo")
            Me.columnMinAntiguedad = MyBase.Columns("MinAntiguedad")
            Me.columnMalo = MyBase.Columns("Malo")
            Me.columnDeficiente = MyBase.Columns("Deficiente")
            Me.columnMedioMalo = MyBase.Columns("MedioMalo")
            Me.columnFalloFrecuente = MyBase.Columns("FalloFrecuente")
            Me.columnRegular = MyBase.Columns("Regular")
            Me.columnModa = MyBase.Columns("Moda")
            Me.columnBuenoMedio = MyBase.Columns("BuenoMedio")
            Me.columnEstable = MyBase.Columns("Estable")
            Me.columnFechasNuevas = MyBase.Columns("FechasNuevas")
            Me.columnRevisionResponsiva = MyBase.Columns("RevisionResponsiva")
            Me.columnRevisionRecepcionContablidad = MyBase.Columns("RevisionRecepcionContablidad")
            Me.columnWebServiceValidarEn = MyBase.Columns("WebServiceValidarEn")
            Me.columnNotasCancelacionCfdi = MyBase.Columns("NotasCancelacionCfdi")
            Me.columnComplementosPagos = MyBase.Columns("ComplementosPagos")
            Me.columnRECOMENDACIONES_CREDITICIAS = MyBase.Columns("RECOMENDACIONES_CREDITICIAS")
            Me.columnCONSIDERACIONES = MyBase.Columns("CONSIDERACIONES")
            Me.columnCONDICION_PAGA = MyBase.Columns("CONDICION_PAGA")
            Me.columnREPORTE_BURO_CREDITO = MyBase.Columns("REPORTE_BURO_CREDITO")
            Me.columnFECHA_APERTURA = MyBase.Columns("FECHA_APERTURA")
            Me.columnGIRO_EMPRESA = MyBase.Columns("GIRO_EMPRESA")
            Me.columnVALOR_AGREGADO = MyBase.Columns("VALOR_AGREGADO")
            Me.columnRENTABILIDAD = MyBase.Columns("RENTABILIDAD")
            Me.columnMOLDE_PROPIO = MyBase.Columns("MOLDE_PROPIO")
            Me.columnCOMPARATIVO_CALIDAD = MyBase.Columns("COMPARATIVO_CALIDAD")
            Me.columnHISTORIAL_PROVEEDOR = MyBase.Columns("HISTORIAL_PROVEEDOR")
            Me.columnVOLUMEN_PRODUCTOS = MyBase.Columns("VOLUMEN_PRODUCTOS")
            Me.columnUBICACION_GEOGRAFICA = MyBase.Columns("UBICACION_GEOGRAFICA")
            Me.columnCOMUNICACION_RESPUESTA = MyBase.Columns("COMUNICACION_RESPUESTA")
            Me.columnATENCION_URGENCIAS = MyBase.Columns("ATENCION_URGENCIAS")
        End Sub
        
    End Class
    
End Class
End Namespace
