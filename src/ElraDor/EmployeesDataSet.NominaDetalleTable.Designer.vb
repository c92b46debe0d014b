Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RRHH_NominaDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of NominaDetalleRow)
        
        Private columnIDNominaDetalle As Global.System.Data.DataColumn
        
        Private columnIDEmpleado As Global.System.Data.DataColumn
        
        Private columnActivo As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnIDNomina As Global.System.Data.DataColumn
        
        Private columnNombreCompleto As Global.System.Data.DataColumn
        
        Private columnSDINomina As Global.System.Data.DataColumn
        
        Private columnSDIBimiestre As Global.System.Data.DataColumn
        
        Private columnSDIMensual As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnISRCorrespondido As Global.System.Data.DataColumn
        
        Private columnISRRetenido As Global.System.Data.DataColumn
        
        Private columnSubsidioCorrespondido As Global.System.Data.DataColumn
        
        Private columnSubsidioOtorgado As Global.System.Data.DataColumn
        
        Private columnISR_LimInf As Global.System.Data.DataColumn
        
        Private columnISR_Porc As Global.System.Data.DataColumn
        
        Private columnISR_CuotaFija As Global.System.Data.DataColumn
        
        Private columnISR_LimInf2 As Global.System.Data.DataColumn
        
        Private columnISR_Porc2 As Global.System.Data.DataColumn
        
        Private columnISR_CuotaFija2 As Global.System.Data.DataColumn
        
        Private columnIMSS_Retenido As Global.System.Data.DataColumn
        
        Private columnIMSS_Factor As Global.System.Data.DataColumn
        
        Private columnSUB_LinInf As Global.System.Data.DataColumn
        
        Private columnBajaDefinitiva As Global.System.Data.DataColumn
        
        Private columnISR_Sueldo142 As Global.System.Data.DataColumn
        
        Private columnIMSSBase As Global.System.Data.DataColumn
        
        Private columnISRBase As Global.System.Data.DataColumn
        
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
        
        Private columnXMLFile As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaDetalleRowChanging As NominaDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaDetalleRowChanged As NominaDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaDetalleRowDeleting As NominaDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaDetalleRowDeleted As NominaDetalleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDNominaDetalle = MyBase.Columns("IDNominaDetalle")
            Me.columnIDEmpleado = MyBase.Columns("IDEmpleado")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnIDNomina = MyBase.Columns("IDNomina")
            Me.columnNombreCompleto = MyBase.Columns("NombreCompleto")
            Me.columnSDINomina = MyBase.Columns("SDINomina")
            Me.columnSDIBimiestre = MyBase.Columns("SDIBimiestre")
            Me.columnSDIMensual = MyBase.Columns("SDIMensual")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnISRCorrespondido = MyBase.Columns("ISRCorrespondido")
            Me.columnISRRetenido = MyBase.Columns("ISRRetenido")
            Me.columnSubsidioCorrespondido = MyBase.Columns("SubsidioCorrespondido")
            Me.columnSubsidioOtorgado = MyBase.Columns("SubsidioOtorgado")
            Me.columnISR_LimInf = MyBase.Columns("ISR_LimInf")
            Me.columnISR_Porc = MyBase.Columns("ISR_Porc")
            Me.columnISR_CuotaFija = MyBase.Columns("ISR_CuotaFija")
            Me.columnISR_LimInf2 = MyBase.Columns("ISR_LimInf2")
            Me.columnISR_Porc2 = MyBase.Columns("ISR_Porc2")
            Me.columnISR_CuotaFija2 = MyBase.Columns("ISR_CuotaFija2")
            Me.columnIMSS_Retenido = MyBase.Columns("IMSS_Retenido")
            Me.columnIMSS_Factor = MyBase.Columns("IMSS_Factor")
            Me.columnSUB_LinInf = MyBase.Columns("SUB_LinInf")
            Me.columnBajaDefinitiva = MyBase.Columns("BajaDefinitiva")
            Me.columnISR_Sueldo142 = MyBase.Columns("ISR_Sueldo142")
            Me.columnIMSSBase = MyBase.Columns("IMSSBase")
            Me.columnISRBase = MyBase.Columns("ISRBase")
            Me.columnCertificadoEmisor = MyBase.Columns("CertificadoEmisor")
            Me.columnCertificadoSAT = MyBase.Columns("CertificadoSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnSelloEmisor = MyBase.Columns("SelloEmisor")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnCadena = MyBase.Columns("Cadena")
            Me.columnUUIDSAT = MyBase.Columns("UUIDSAT")
            Me.columnFechaCancelado = MyBase.Columns("FechaCancelado")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnCanceladoIDUser = MyBase.Columns("CanceladoIDUser")
            Me.columnXMLFile = MyBase.Columns("XMLFile")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDNominaDetalle = New Global.System.Data.DataColumn("IDNominaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaDetalle)
            Me.columnIDEmpleado = New Global.System.Data.DataColumn("IDEmpleado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpleado)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnIDNomina = New Global.System.Data.DataColumn("IDNomina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNomina)
            Me.columnNombreCompleto = New Global.System.Data.DataColumn("NombreCompleto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCompleto)
            Me.columnSDINomina = New Global.System.Data.DataColumn("SDINomina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDINomina)
            Me.columnSDIBimiestre = New Global.System.Data.DataColumn("SDIBimiestre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDIBimiestre)
            Me.columnSDIMensual = New Global.System.Data.DataColumn("SDIMensual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDIMensual)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnISRCorrespondido = New Global.System.Data.DataColumn("ISRCorrespondido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRCorrespondido)
            Me.columnISRRetenido = New Global.System.Data.DataColumn("ISRRetenido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRRetenido)
            Me.columnSubsidioCorrespondido = New Global.System.Data.DataColumn("SubsidioCorrespondido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioCorrespondido)
            Me.columnSubsidioOtorgado = New Global.System.Data.DataColumn("SubsidioOtorgado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioOtorgado)
            Me.columnISR_LimInf = New Global.System.Data.DataColumn("ISR_LimInf", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_LimInf)
            Me.columnISR_Porc = New Global.System.Data.DataColumn("ISR_Porc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_Porc)
            Me.columnISR_CuotaFija = New Global.System.Data.DataColumn("ISR_CuotaFija", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_CuotaFija)
            Me.columnISR_LimInf2 = New Global.System.Data.DataColumn("ISR_LimInf2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_LimInf2)
            Me.columnISR_Porc2 = New Global.System.Data.DataColumn("ISR_Porc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_Porc2)
            Me.columnISR_CuotaFija2 = New Global.System.Data.DataColumn("ISR_CuotaFija2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_CuotaFija2)
            Me.columnIMSS_Retenido = New Global.System.Data.DataColumn("IMSS_Retenido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSS_Retenido)
            Me.columnIMSS_Factor = New Global.System.Data.DataColumn("IMSS_Factor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSS_Factor)
            Me.columnSUB_LinInf = New Global.System.Data.DataColumn("SUB_LinInf", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_LinInf)
            Me.columnBajaDefinitiva = New Global.System.Data.DataColumn("BajaDefinitiva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBajaDefinitiva)
            Me.columnISR_Sueldo142 = New Global.System.Data.DataColumn("ISR_Sueldo142", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR_Sueldo142)
            Me.columnIMSSBase = New Global.System.Data.DataColumn("IMSSBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSSBase)
            Me.columnISRBase = New Global.System.Data.DataColumn("ISRBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRBase)
            Me.columnCertificadoEmisor = New Global.System.Data.DataColumn("CertificadoEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificadoEmisor)
            Me.columnCertificadoSAT = New Global.System.Data.DataColumn("CertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnSelloEmisor = New Global.System.Data.DataColumn("SelloEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloEmisor)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnCadena = New Global.System.Data.DataColumn("Cadena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena)
            Me.columnUUIDSAT = New Global.System.Data.DataColumn("UUIDSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUIDSAT)
            Me.columnFechaCancelado = New Global.System.Data.DataColumn("FechaCancelado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCancelado)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnCanceladoIDUser = New Global.System.Data.DataColumn("CanceladoIDUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanceladoIDUser)
            Me.columnXMLFile = New Global.System.Data.DataColumn("XMLFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXMLFile)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDNominaDetalle}, true))
            Me.columnIDNominaDetalle.AutoIncrement = true
            Me.columnIDNominaDetalle.AutoIncrementSeed = -1
            Me.columnIDNominaDetalle.AutoIncrementStep = -1
            Me.columnIDNominaDetalle.AllowDBNull = false
            Me.columnIDNominaDetalle.ReadOnly = true
            Me.columnIDNominaDetalle.Unique = true
            Me.columnU_ID.MaxLength = 50
            Me.columnCertificadoEmisor.MaxLength = 2147483647
            Me.columnCertificadoSAT.MaxLength = 2147483647
            Me.columnSelloEmisor.MaxLength = 2147483647
            Me.columnSelloSAT.MaxLength = 2147483647
            Me.columnCadena.MaxLength = 2147483647
            Me.columnUUIDSAT.MaxLength = 50
            Me.columnSerie.MaxLength = 50
            Me.columnCanceladoIDUser.MaxLength = 50
            Me.columnXMLFile.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNominaDetalleRow() As NominaDetalleRow
            Return CType(Me.NewRow,NominaDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NominaDetalleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NominaDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RRHH_NominaDetalleRowChangedEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaDetalleRowChanged(Me, New NominaDetalleRowChangeEvent(CType(e.Row,NominaDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RRHH_NominaDetalleRowChangingEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaDetalleRowChanging(Me, New NominaDetalleRowChangeEvent(CType(e.Row,NominaDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RRHH_NominaDetalleRowDeletedEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaDetalleRowDeleted(Me, New NominaDetalleRowChangeEvent(CType(e.Row,NominaDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RRHH_NominaDetalleRowDeletingEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaDetalleRowDeleting(Me, New NominaDetalleRowChangeEvent(CType(e.Row,NominaDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddNominaDetalleRow(ByVal row As NominaDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EmployeesDataSet = New EmployeesDataSet()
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
            attribute2.FixedValue = "RRHH_NominaDetalleDataTable"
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
    Partial Public NotInheritable Class RRHH_NominaInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of NominaInfoRow)
        
        Private columnIDNominaInfo As Global.System.Data.DataColumn
        
        Private columnIDNominaDetalle As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnZona As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnSalarioDiario As Global.System.Data.DataColumn
        
        Private columnCuentaBancariaTransfer As Global.System.Data.DataColumn
        
        Private columnHorasDiarias As Global.System.Data.DataColumn
        
        Private columnRegistroPatronal As Global.System.Data.DataColumn
        
        Private columnDiasJornada As Global.System.Data.DataColumn
        
        Private columnAplicaSub As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnFaltas As Global.System.Data.DataColumn
        
        Private columnIncapcidades As Global.System.Data.DataColumn
        
        Private columnTotalISRGravado As Global.System.Data.DataColumn
        
        Private columnTotalISRExento As Global.System.Data.DataColumn
        
        Private columnTotalIMSSGravado As Global.System.Data.DataColumn
        
        Private columnTotalIMSSExento As Global.System.Data.DataColumn
        
        Private columnTotalDeducciones As Global.System.Data.DataColumn
        
        Private columnAplicarRetencionISR As Global.System.Data.DataColumn
        
        Private columnIDPuesto As Global.System.Data.DataColumn
        
        Private columnSalarioHora As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnTipoIncapacidad As Global.System.Data.DataColumn
        
        Private columnSalarioZona As Global.System.Data.DataColumn
        
        Private columnTipoPago As Global.System.Data.DataColumn
        
        Private columnIDJornada As Global.System.Data.DataColumn
        
        Private columnBancoPago As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTipoJornada As Global.System.Data.DataColumn
        
        Private columnTipoRegimen As Global.System.Data.DataColumn
        
        Private columnTipoContrato As Global.System.Data.DataColumn
        
        Private columnNumeroContrato As Global.System.Data.DataColumn
        
        Private columnBloqueado As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnDomingos As Global.System.Data.DataColumn
        
        Private columnUUIDSAT As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnFechaCancelado As Global.System.Data.DataColumn
        
        Private columnDataInfo As Global.System.Data.DataColumn
        
        Private columnISRRetenido As Global.System.Data.DataColumn
        
        Private columnSubsidioOtorgado As Global.System.Data.DataColumn
        
        Private columnISRCorrespondido As Global.System.Data.DataColumn
        
        Private columnSubsidioCorrespondido As Global.System.Data.DataColumn
        
        Private columnIMSS_Retenido As Global.System.Data.DataColumn
        
        Private columnIDJornada1 As Global.System.Data.DataColumn
        
        Private columnDesde As Global.System.Data.DataColumn
        
        Private columnHasta As Global.System.Data.DataColumn
        
        Private columnNombreJornada As Global.System.Data.DataColumn
        
        Private columnJornada_DiasJornada As Global.System.Data.DataColumn
        
        Private columnJornada_DiasTrabajables As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_NominaInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaInfoRowChanging As NominaInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaInfoRowChanged As NominaInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaInfoRowDeleting As NominaInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominaInfoRowDeleted As NominaInfoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
