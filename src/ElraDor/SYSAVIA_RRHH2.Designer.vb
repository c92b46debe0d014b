Namespace ElraDor
Partial Public Class SYSAVIA_RRHH2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TimbradoXDataTable
        Inherits Global.System.Data.TypedTableBase(Of TimbradoXRow)
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnIMSS As Global.System.Data.DataColumn
        
        Private columnNombreCompleto As Global.System.Data.DataColumn
        
        Private columnIDNomina As Global.System.Data.DataColumn
        
        Private columnCertificadoEmisor As Global.System.Data.DataColumn
        
        Private columnCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnSelloEmisor As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnCadena As Global.System.Data.DataColumn
        
        Private columnUUIDSAT As Global.System.Data.DataColumn
        
        Private columnFechaCancelado As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnCanceladoIDUser As Global.System.Data.DataColumn
        
        Private columnSeleccionado As Global.System.Data.DataColumn
        
        Private columnResultado As Global.System.Data.DataColumn
        
        Private columnIDNominaDetalle As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TimbradoXRowChanged As TimbradoXRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TimbradoXRowDeleting As TimbradoXRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TimbradoXRowDeleted As TimbradoXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As TimbradoXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRowFromValues(ByVal Numero As String, ByVal RFC As String, ByVal IMSS As String, ByVal NombreCompleto As String, ByVal IDNomina As Integer, ByVal CertificadoEmisor As String, ByVal CertificadoSAT As String, ByVal FechaTimbrado As Date, ByVal SelloEmisor As String, ByVal SelloSAT As String, ByVal Cadena As String, ByVal UUIDSAT As String, ByVal FechaCancelado As Date, ByVal Serie As String, ByVal Folio As Integer, ByVal CanceladoIDUser As String, ByVal Seleccionado As Boolean, ByVal Resultado As String) As TimbradoXRow
            Dim rowTimbradoXRow As TimbradoXRow = CType(Me.NewRow,TimbradoXRow)
            Dim columnValuesArray(18) As Object
            columnValuesArray(0) = Numero
            columnValuesArray(1) = RFC
            columnValuesArray(2) = IMSS
            columnValuesArray(3) = NombreCompleto
            columnValuesArray(4) = IDNomina
            columnValuesArray(5) = CertificadoEmisor
            columnValuesArray(6) = CertificadoSAT
            columnValuesArray(7) = FechaTimbrado
            columnValuesArray(8) = SelloEmisor
            columnValuesArray(9) = SelloSAT
            columnValuesArray(10) = Cadena
            columnValuesArray(11) = UUIDSAT
            columnValuesArray(12) = FechaCancelado
            columnValuesArray(13) = Serie
            columnValuesArray(14) = Folio
            columnValuesArray(15) = CanceladoIDUser
            columnValuesArray(16) = Seleccionado
            columnValuesArray(17) = Resultado
            rowTimbradoXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTimbradoXRow)
            Return rowTimbradoXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByKey(ByVal IDNominaDetalle As Integer) As TimbradoXRow
            Return CType(Me.Rows.Find(New Object() {IDNominaDetalle}),TimbradoXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TimbradoXDataTable = CType(MyBase.Clone,TimbradoXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TimbradoXDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(78)&"umero")
            Me.columnRFC = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(82)&"FC")
            Me.columnIMSS = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(73)&"MSS")
            Me.columnNombreCompleto = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(78)&"ombreCompleto")
            Me.columnIDNomina = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(73)&"DNomina")
            Me.columnCertificadoEmisor = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(67)&"ertificadoEmisor")
            Me.columnCertificadoSAT = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(67)&"ertificadoSAT")
            Me.columnFechaTimbrado = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(70)&"echaTimbrado")
            Me.columnSelloEmisor = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(83)&"elloEmisor")
            Me.columnSelloSAT = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(83)&"elloSAT")
            Me.columnCadena = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(67)&"adena")
            Me.columnUUIDSAT = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(85)&"UIDSAT")
            Me.columnFechaCancelado = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(70)&"echaCancelado")
            Me.columnSerie = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(83)&"erie")
            Me.columnFolio = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(70)&"olio")
            Me.columnCanceladoIDUser = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(67)&"anceladoIDUser")
            Me.columnSeleccionado = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(83)&"eleccionado")
            Me.columnResultado = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(82)&"esultado")
            Me.columnIDNominaDetalle = MyBase.Columns(""&Global.Microsoft.VisualBasic.ChrW(73)&"DNominaDetalle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(78)&"umero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnRFC = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(82)&"FC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnIMSS = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(73)&"MSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSS)
            Me.columnNombreCompleto = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(78)&"ombreCompleto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCompleto)
            Me.columnIDNomina = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(73)&"DNomina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNomina)
            Me.columnCertificadoEmisor = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(67)&"ertificadoEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificadoEmisor)
            Me.columnCertificadoSAT = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(67)&"ertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(70)&"echaTimbrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnSelloEmisor = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(83)&"elloEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloEmisor)
            Me.columnSelloSAT = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(83)&"elloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnCadena = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(67)&"adena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena)
            Me.columnUUIDSAT = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(85)&"UIDSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUIDSAT)
            Me.columnFechaCancelado = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(70)&"echaCancelado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCancelado)
            Me.columnSerie = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(83)&"erie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(70)&"olio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnCanceladoIDUser = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(67)&"anceladoIDUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanceladoIDUser)
            Me.columnSeleccionado = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(83)&"eleccionado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionado)
            Me.columnResultado = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(82)&"esultado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultado)
            Me.columnIDNominaDetalle = New Global.System.Data.DataColumn(""&Global.Microsoft.VisualBasic.ChrW(73)&"DNominaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaDetalle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDNominaDetalle}, true))
            Me.columnNumero.MaxLength = 10
            Me.columnRFC.MaxLength = 13
            Me.columnIMSS.MaxLength = 11
            Me.columnNombreCompleto.AllowDBNull = false
            Me.columnNombreCompleto.MaxLength = 152
            Me.columnCertificadoEmisor.MaxLength = 20
            Me.columnCertificadoSAT.MaxLength = 20
            Me.columnSelloEmisor.MaxLength = 2147483647
            Me.columnSelloSAT.MaxLength = 2147483647
            Me.columnCadena.MaxLength = 2147483647
            Me.columnUUIDSAT.MaxLength = 36
            Me.columnSerie.MaxLength = 10
            Me.columnCanceladoIDUser.MaxLength = 50
            Me.columnIDNominaDetalle.AutoIncrement = true
            Me.columnIDNominaDetalle.AutoIncrementSeed = -1
            Me.columnIDNominaDetalle.AutoIncrementStep = -1
            Me.columnIDNominaDetalle.ReadOnly = true
            Me.columnIDNominaDetalle.AllowDBNull = false
            Me.columnIDNominaDetalle.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTimbradoXRow() As TimbradoXRow
            Return CType(Me.NewRow,TimbradoXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TimbradoXRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TimbradoXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TimbradoXRowChanged(Me, New PrimaryRowChangeEvent(CType(e.Row,TimbradoXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TimbradoXRowChanging(Me, New PrimaryRowChangeEvent(CType(e.Row,TimbradoXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TimbradoXRowDeleted(Me, New PrimaryRowChangeEvent(CType(e.Row,TimbradoXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TimbradoXRowDeleting(Me, New PrimaryRowChangeEvent(CType(e.Row,TimbradoXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As TimbradoXRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SYSAVIA_RRHH2 = New SYSAVIA_RRHH2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ""&Global.Microsoft.VisualBasic.ChrW(116)&"ns:schemas-microsoft-com:xml-diffgram-v1"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ""&Global.Microsoft.VisualBasic.ChrW(104)&"ttp://www.w3.org/2001/XMLSchema"
            any2.MinOccurs = New Decimal(0)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ""&Global.Microsoft.VisualBasic.ChrW(110)&"amespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ""&Global.Microsoft.VisualBasic.ChrW(116)&"ableTypeName"
            attribute2.FixedValue = ""&Global.Microsoft.VisualBasic.ChrW(84)&"imbradoXDataTable"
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
    Partial Public Class RRHH_DecAnualDataTable
        Inherits Global.System.Data.TypedTableBase(Of RRHH_DecAnualRow)
        
        Private columnEjercicio As Global.System.Data.DataColumn
        
        Private columnIDEmpleado As Global.System.Data.DataColumn
        
        Private columnISRGravado As Global.System.Data.DataColumn
        
        Private columnISRExento As Global.System.Data.DataColumn
        
        Private columnDesde As Global.System.Data.DataColumn
        
        Private columnHasta As Global.System.Data.DataColumn
        
        Private columnSubsidioCorrespondido As Global.System.Data.DataColumn
        
        Private columnSubsidioOtorgado As Global.System.Data.DataColumn
        
        Private columnISRRetenido As Global.System.Data.DataColumn
        
        Private columnIMSSRetenido As Global.System.Data.DataColumn
        
        Private columnCalculaISR As Global.System.Data.DataColumn
        
        Private columnISR_LimInf As Global.System.Data.DataColumn
        
        Private columnISR_Porc As Global.System.Data.DataColumn
        
        Private columnISR_CuotaFija As Global.System.Data.DataColumn
        
        Private columnISRCalculadoAnual As Global.System.Data.DataColumn
        
        Private columnResultado As Global.System.Data.DataColumn
        
        Private columnSaldoPorRetener As Global.System.Data.DataColumn
        
        Private columnSaldoPorAplicar As Global.System.Data.DataColumn
        
        Private columnSaldoFavorEjerAntAplicado As Global.System.Data.DataColumn
        
        Private columnResultadoCalculo As Global.System.Data.DataColumn
        
        Private columnImportePercepciones As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ""&Global.Microsoft.VisualBasic.ChrW(82)&"RHH_DecAnual"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property EjercicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjercicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ISRGravadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRGravado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ISRExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRExento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasta
            End Get
        End Property
        
    End Class
    
    
    Private tableTimbradoX As TimbradoXDataTable
    
    Private tableRRHH_DecAnual As RRHH_DecAnualDataTable
    
    Private tableRRHH_EMPLEADOS_Dataware As RRHH_EMPLEADOS_DatawareDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property TimbradoX() As TimbradoXDataTable
        Get
            Return Me.tableTimbradoX
        End Get
    End Property
    
    Public ReadOnly Property RRHH_DecAnual() As RRHH_DecAnualDataTable
        Get
            Return Me.tableRRHH_DecAnual
        End Get
    End Property
    
    Public ReadOnly Property RRHH_EMPLEADOS_Dataware() As RRHH_EMPLEADOS_DatawareDataTable
        Get
            Return Me.tableRRHH_EMPLEADOS_Dataware
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "SYSAVIA_RRHH2"
        Me.tableTimbradoX = New TimbradoXDataTable()
        MyBase.Tables.Add(Me.tableTimbradoX)
        Me.tableRRHH_DecAnual = New RRHH_DecAnualDataTable()
        MyBase.Tables.Add(Me.tableRRHH_DecAnual)
        Me.tableRRHH_EMPLEADOS_Dataware = New RRHH_EMPLEADOS_DatawareDataTable()
        MyBase.Tables.Add(Me.tableRRHH_EMPLEADOS_Dataware)
    End Sub
    
    
    Partial Public Class TimbradoXDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TimbradoX"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property
        
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        Public ReadOnly Property IMSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSS
            End Get
        End Property
        
        Public ReadOnly Property NombreCompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCompleto
            End Get
        End Property
        
        Public ReadOnly Property IDNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNomina
            End Get
        End Property
        
        Public ReadOnly Property CertificadoEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoEmisor
            End Get
        End Property
        
        Public ReadOnly Property CertificadoSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoSAT
            End Get
        End Property
        
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        Public ReadOnly Property SelloEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloEmisor
            End Get
        End Property
        
        Public ReadOnly Property SelloSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloSAT
            End Get
        End Property
        
        Public ReadOnly Property CadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena
            End Get
        End Property
        
        Public ReadOnly Property UUIDSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUIDSAT
            End Get
        End Property
        
        Public ReadOnly Property FechaCanceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCancelado
            End Get
        End Property
        
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        Public ReadOnly Property CanceladoIDUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanceladoIDUser
            End Get
        End Property
        
        Public ReadOnly Property SeleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeleccionado
            End Get
        End Property
        
        Public ReadOnly Property ResultadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultado
            End Get
        End Property
        
        Public ReadOnly Property IDNominaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaDetalle
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TimbradoXRow
            Get
                Return CType(Me.Rows(index),TimbradoXRow)
            End Get
        End Property
        
        Public Event TimbradoXRowChanging As TimbradoXRowChangeEventHandler
    End Class
    
    Public Delegate Sub TimbradoXRowChangeEventHandler(ByVal sender As Object, ByVal e As PrimaryRowChangeEvent)
    
    Public NotInheritable Class PrimaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TimbradoXRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TimbradoXRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TimbradoXRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class RRHH_DecAnualDataTable
        
        Public ReadOnly Property SubsidioCorrespondidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioCorrespondido
            End Get
        End Property
        
        Public ReadOnly Property SubsidioOtorgadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioOtorgado
            End Get
        End Property
        
        Public ReadOnly Property ISRRetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRRetenido
            End Get
        End Property
        
        Public ReadOnly Property IMSSRetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSSRetenido
            End Get
        End Property
        
        Public ReadOnly Property CalculaISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculaISR
            End Get
        End Property
        
        Public ReadOnly Property ISR_LimInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_LimInf
            End Get
        End Property
        
        Public ReadOnly Property ISR_PorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_Porc
            End Get
        End Property
        
        Public ReadOnly Property ISR_CuotaFijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_CuotaFija
            End Get
        End Property
        
        Public ReadOnly Property ISRCalculadoAnualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRCalculadoAnual
            End Get
        End Property
        
        Public ReadOnly Property ResultadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultado
            End Get
        End Property
        
        Public ReadOnly Property SaldoPorRetenerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoPorRetener
            End Get
        End Property
        
        Public ReadOnly Property SaldoPorAplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoPorAplicar
            End Get
        End Property
        
        Public ReadOnly Property SaldoFavorEjerAntAplicadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoFavorEjerAntAplicado
            End Get
        End Property
        
        Public ReadOnly Property ResultadoCalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultadoCalculo
            End Get
        End Property
        
        Public ReadOnly Property ImportePercepcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportePercepciones
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As RRHH_DecAnualRow
            Get
                Return CType(Me.Rows(index),RRHH_DecAnualRow)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnEjercicio = MyBase.Columns("Ejercicio")
            Me.columnIDEmpleado = MyBase.Columns("IDEmpleado")
            Me.columnISRGravado = MyBase.Columns("ISRGravado")
            Me.columnISRExento = MyBase.Columns("ISRExento")
            Me.columnDesde = MyBase.Columns("Desde")
            Me.columnHasta = MyBase.Columns("Hasta")
            Me.columnSubsidioCorrespondido = MyBase.Columns("SubsidioCorrespondido")
            Me.columnSubsidioOtorgado = MyBase.Columns("SubsidioOtorgado")
            Me.columnISRRetenido = MyBase.Columns("ISRRetenido")
            Me.columnIMSSRetenido = MyBase.Columns("IMSSRetenido")
            Me.columnCalculaISR = MyBase.Columns("CalculaISR")
            Me.columnISR_LimInf = MyBase.Columns("ISR_LimInf")
            Me.columnISR_Porc = MyBase.Columns("ISR_Porc")
            Me.columnISR_CuotaFija = MyBase.Columns("ISR_CuotaFija")
            Me.columnISRCalculadoAnual = MyBase.Columns("ISRCalculadoAnual")
            Me.columnResultado = MyBase.Columns("Resultado")
            Me.columnSaldoPorRetener = MyBase.Columns("SaldoPorRetener")
            Me.columnSaldoPorAplicar = MyBase.Columns("SaldoPorAplicar")
            Me.columnSaldoFavorEjerAntAplicado = MyBase.Columns("SaldoFavorEjerAntAplicado")
            Me.columnResultadoCalculo = MyBase.Columns("ResultadoCalculo")
            Me.columnImportePercepciones = MyBase.Columns("ImportePercepciones")
        End Sub
        
        Private Sub InitClass()
            Me.columnEjercicio = New Global.System.Data.DataColumn("Ejercicio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjercicio)
            Me.columnIDEmpleado = New Global.System.Data.DataColumn("IDEmpleado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpleado)
            Me.columnISRGravado = New Global.System.Data.DataColumn("ISRGravado", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRGravado)
            Me.columnISRExento = New Global.System.Data.DataColumn("ISRExento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRExento)
            Me.columnDesde = New Global.System.Data.DataColumn("Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesde)
            Me.columnHasta = New Global.System.Data.DataColumn("Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasta)
            Me.columnSubsidioCorrespondido = New Global.System.Data.DataColumn("SubsidioCorrespondido", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioCorrespondido)
            Me.columnSubsidioOtorgado = New Global.System.Data.DataColumn("SubsidioOtorgado", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioOtorgado)
            Me.columnISRRetenido = New Global.System.Data.DataColumn("ISRRetenido", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRRetenido)
            Me.columnIMSSRetenido = New Global.System.Data.DataColumn("IMSSRetenido", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSSRetenido)
            Me.columnCalculaISR = New Global.System.Data.DataColumn("CalculaISR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculaISR)
            Me.columnISR_LimInf = New Global.System.Data.DataColumn("ISR_LimInf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_LimInf)
            Me.columnISR_Porc = New Global.System.Data.DataColumn("ISR_Porc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_Porc)
            Me.columnISR_CuotaFija = New Global.System.Data.DataColumn("ISR_CuotaFija", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_CuotaFija)
            Me.columnISRCalculadoAnual = New Global.System.Data.DataColumn("ISRCalculadoAnual", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRCalculadoAnual)
            Me.columnResultado = New Global.System.Data.DataColumn("Resultado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultado)
            Me.columnSaldoPorRetener = New Global.System.Data.DataColumn("SaldoPorRetener", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoPorRetener)
            Me.columnSaldoPorAplicar = New Global.System.Data.DataColumn("SaldoPorAplicar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoPorAplicar)
            Me.columnSaldoFavorEjerAntAplicado = New Global.System.Data.DataColumn("SaldoFavorEjerAntAplicado", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoFavorEjerAntAplicado)
            Me.columnResultadoCalculo = New Global.System.Data.DataColumn("ResultadoCalculo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultadoCalculo)
            Me.columnImportePercepciones = New Global.System.Data.DataColumn("ImportePercepciones", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportePercepciones)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RRHH_DecAnualRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RRHH_DecAnualRow)
        End Function
    End Class
    
    Partial Public Class RRHH_EMPLEADOS_DatawareDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_EMPLEADOS_Dataware"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpleadosDatawareRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpleadosDatawareRow)
        End Function
    End Class
    
    Public NotInheritable Class EmpleadosDatawareRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
