Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RRHH_NominaPrestacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of NominaPrestacionesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDNominaPrestaciones = MyBase.Columns("IDNominaPrestaciones")
            Me.columnIDNominaInfo = MyBase.Columns("IDNominaInfo")
            Me.columnIDPrestacion = MyBase.Columns("IDPrestacion")
            Me.columnISRGravado = MyBase.Columns("ISRGravado")
            Me.columnISRExento = MyBase.Columns("ISRExento")
            Me.columnIMSSGravado = MyBase.Columns("IMSSGravado")
            Me.columnIMSSExento = MyBase.Columns("IMSSExento")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnIDPrestamo = MyBase.Columns("IDPrestamo")
            Me.columnDeducciones = MyBase.Columns("Deducciones")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnConceptoAdic = MyBase.Columns("ConceptoAdic")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnModifiedTime = MyBase.Columns("ModifiedTime")
            Me.columnPartidaPresupuestal = MyBase.Columns("PartidaPresupuestal")
            Me.columnClass1 = MyBase.Columns("Class1")
            Me.columnIntegracionIMSS = MyBase.Columns("IntegracionIMSS")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnSAT_HorasExtras_Dias = MyBase.Columns("SAT_HorasExtras_Dias")
            Me.columnSAT_HorasExtras_TipoHoras = MyBase.Columns("SAT_HorasExtras_TipoHoras")
            Me.columnSAT_HorasExtras_Horas = MyBase.Columns("SAT_HorasExtras_Horas")
            Me.columnSAT_HorasExtras_Importe = MyBase.Columns("SAT_HorasExtras_Importe")
            Me.columnSAT_HorasExtras_Dias3 = MyBase.Columns("SAT_HorasExtras_Dias3")
            Me.columnSAT_HorasExtras_TipoHoras3 = MyBase.Columns("SAT_HorasExtras_TipoHoras3")
            Me.columnSAT_HorasExtras_Horas3 = MyBase.Columns("SAT_HorasExtras_Horas3")
            Me.columnSAT_HorasExtras_Importe3 = MyBase.Columns("SAT_HorasExtras_Importe3")
            Me.columnSAT_SaldoAFavor = MyBase.Columns("SAT_SaldoAFavor")
            Me.columnSAT_SaldoAFavorAño = MyBase.Columns("SAT_SaldoAFavorAño")
            Me.columnSAT_SaldoAFavorRemanente = MyBase.Columns("SAT_SaldoAFavorRemanente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDNominaPrestaciones = New Global.System.Data.DataColumn("IDNominaPrestaciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaPrestaciones)
            Me.columnIDNominaInfo = New Global.System.Data.DataColumn("IDNominaInfo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaInfo)
            Me.columnIDPrestacion = New Global.System.Data.DataColumn("IDPrestacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPrestacion)
            Me.columnISRGravado = New Global.System.Data.DataColumn("ISRGravado", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRGravado)
            Me.columnISRExento = New Global.System.Data.DataColumn("ISRExento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRExento)
            Me.columnIMSSGravado = New Global.System.Data.DataColumn("IMSSGravado", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSSGravado)
            Me.columnIMSSExento = New Global.System.Data.DataColumn("IMSSExento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSSExento)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnIDPrestamo = New Global.System.Data.DataColumn("IDPrestamo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPrestamo)
            Me.columnDeducciones = New Global.System.Data.DataColumn("Deducciones", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeducciones)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnConceptoAdic = New Global.System.Data.DataColumn("ConceptoAdic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoAdic)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnModifiedTime = New Global.System.Data.DataColumn("ModifiedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedTime)
            Me.columnPartidaPresupuestal = New Global.System.Data.DataColumn("PartidaPresupuestal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartidaPresupuestal)
            Me.columnClass1 = New Global.System.Data.DataColumn("Class1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClass1)
            Me.columnIntegracionIMSS = New Global.System.Data.DataColumn("IntegracionIMSS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegracionIMSS)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnSAT_HorasExtras_Dias = New Global.System.Data.DataColumn("SAT_HorasExtras_Dias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_Dias)
            Me.columnSAT_HorasExtras_TipoHoras = New Global.System.Data.DataColumn("SAT_HorasExtras_TipoHoras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_TipoHoras)
            Me.columnSAT_HorasExtras_Horas = New Global.System.Data.DataColumn("SAT_HorasExtras_Horas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_Horas)
            Me.columnSAT_HorasExtras_Importe = New Global.System.Data.DataColumn("SAT_HorasExtras_Importe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_Importe)
            Me.columnSAT_HorasExtras_Dias3 = New Global.System.Data.DataColumn("SAT_HorasExtras_Dias3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_Dias3)
            Me.columnSAT_HorasExtras_TipoHoras3 = New Global.System.Data.DataColumn("SAT_HorasExtras_TipoHoras3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_TipoHoras3)
            Me.columnSAT_HorasExtras_Horas3 = New Global.System.Data.DataColumn("SAT_HorasExtras_Horas3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_Horas3)
            Me.columnSAT_HorasExtras_Importe3 = New Global.System.Data.DataColumn("SAT_HorasExtras_Importe3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_HorasExtras_Importe3)
            Me.columnSAT_SaldoAFavor = New Global.System.Data.DataColumn("SAT_SaldoAFavor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_SaldoAFavor)
            Me.columnSAT_SaldoAFavorAño = New Global.System.Data.DataColumn("SAT_SaldoAFavorAño", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_SaldoAFavorAño)
            Me.columnSAT_SaldoAFavorRemanente = New Global.System.Data.DataColumn("SAT_SaldoAFavorRemanente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_SaldoAFavorRemanente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDNominaPrestaciones}, true))
            Me.columnIDNominaPrestaciones.AutoIncrement = true
            Me.columnIDNominaPrestaciones.AutoIncrementSeed = -1
            Me.columnIDNominaPrestaciones.AutoIncrementStep = -1
            Me.columnIDNominaPrestaciones.AllowDBNull = false
            Me.columnIDNominaPrestaciones.ReadOnly = true
            Me.columnIDNominaPrestaciones.Unique = true
            Me.columnIDPrestacion.MaxLength = 50
            Me.columnConceptoAdic.MaxLength = 50
            Me.columnU_ID.MaxLength = 50
            Me.columnCreatedBy.MaxLength = 50
            Me.columnPartidaPresupuestal.MaxLength = 50
            Me.columnClass1.MaxLength = 50
            Me.columnSAT_HorasExtras_TipoHoras.MaxLength = 50
            Me.columnSAT_HorasExtras_TipoHoras3.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRRHH_NominaPrestacionesRow() As NominaPrestacionesRow
            Return CType(Me.NewRow,NominaPrestacionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NominaPrestacionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NominaPrestacionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RRHH_NominaPrestacionesRowChangedEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaPrestacionesRowChanged(Me, New RRHH_NominaPrestacionesRowChangeEvent(CType(e.Row,NominaPrestacionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RRHH_NominaPrestacionesRowChangingEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaPrestacionesRowChanging(Me, New RRHH_NominaPrestacionesRowChangeEvent(CType(e.Row,NominaPrestacionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RRHH_NominaPrestacionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaPrestacionesRowDeleted(Me, New RRHH_NominaPrestacionesRowChangeEvent(CType(e.Row,NominaPrestacionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RRHH_NominaPrestacionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent RRHH_NominaPrestacionesRowDeleting(Me, New RRHH_NominaPrestacionesRowChangeEvent(CType(e.Row,NominaPrestacionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddRRHH_NominaPrestacionesRow(ByVal row As NominaPrestacionesRow)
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
            attribute2.FixedValue = "RRHH_NominaPrestacionesDataTable"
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
    Partial Public NotInheritable Class RRHH_NominasDataTable
        Inherits Global.System.Data.TypedTableBase(Of RRHH_NominasRow)
        
        Private columnIDNomina As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnDesde As Global.System.Data.DataColumn
        
        Private columnHasta As Global.System.Data.DataColumn
        
        Private columnIDJornada As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnNomina As Global.System.Data.DataColumn
        
        Private columnReferenciaNomina As Global.System.Data.DataColumn
        
        Private columnBloqueada As Global.System.Data.DataColumn
        
        Private columnValidada As Global.System.Data.DataColumn
        
        Private columnAutorizada As Global.System.Data.DataColumn
        
        Private columnAutorizadaPor As Global.System.Data.DataColumn
        
        Private columnFechaDispersion As Global.System.Data.DataColumn
        
        Private columnIDEmpresa As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnEP_OrigenRecurso As Global.System.Data.DataColumn
        
        Private columnEP_MontoMixto As Global.System.Data.DataColumn
        
        Private columnAjustarSubsidio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Nominas"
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
        Public ReadOnly Property IDNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNomina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumSucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSuc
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDJornada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReferenciaNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaNomina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BloqueadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AutorizadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AutorizadaPorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizadaPor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaDispersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDispersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpresa
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominasRowChanging As RRHH_NominasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominasRowChanged As RRHH_NominasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominasRowDeleting As RRHH_NominasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RRHH_NominasRowDeleted As RRHH_NominasRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
