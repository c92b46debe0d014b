Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RRHH_PrestacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of BenefitRow)
        
        Private columnIDPrestacion As Global.System.Data.DataColumn
        
        Private columnNombrePrestacion As Global.System.Data.DataColumn
        
        Private columnExentaISR As Global.System.Data.DataColumn
        
        Private columnExentaIMSS As Global.System.Data.DataColumn
        
        Private columnDeduccion As Global.System.Data.DataColumn
        
        Private columnVB_Code_Cliente As Global.System.Data.DataColumn
        
        Private columnVB_Code_Servidor As Global.System.Data.DataColumn
        
        Private columnIntegraSalario As Global.System.Data.DataColumn
        
        Private columnClassSistema As Global.System.Data.DataColumn
        
        Private columnMostrar As Global.System.Data.DataColumn
        
        Private columnIDEmpresa As Global.System.Data.DataColumn
        
        Private columnPrestacionBase As Global.System.Data.DataColumn
        
        Private columnSQL_Query As Global.System.Data.DataColumn
        
        Private columnNombreCorto As Global.System.Data.DataColumn
        
        Private columnPartida As Global.System.Data.DataColumn
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnClasificacion1 As Global.System.Data.DataColumn
        
        Private columnClasificacion2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRRHH_PrestacionesRow(ByVal IDPrestacion As String, ByVal NombrePrestacion As String, ByVal ExentaISR As Boolean, ByVal ExentaIMSS As Boolean, ByVal Deduccion As Boolean, ByVal VB_Code_Cliente As String, ByVal VB_Code_Servidor As String, ByVal IntegraSalario As Integer, ByVal ClassSistema As String, ByVal Mostrar As Boolean, ByVal IDEmpresa As String, ByVal PrestacionBase As Boolean, ByVal SQL_Query As String, ByVal NombreCorto As String, ByVal Partida As String, ByVal Subcuenta As String, ByVal Clasificacion1 As String, ByVal Clasificacion2 As String) As BenefitRow
            Dim rowRRHH_PrestacionesRow As BenefitRow = CType(Me.NewRow,BenefitRow)
            Dim columnValuesArray() As Object = New Object() {IDPrestacion, NombrePrestacion, ExentaISR, ExentaIMSS, Deduccion, VB_Code_Cliente, VB_Code_Servidor, IntegraSalario, ClassSistema, Mostrar, IDEmpresa, PrestacionBase, SQL_Query, NombreCorto, Partida, Subcuenta, Clasificacion1, Clasificacion2}
            rowRRHH_PrestacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRRHH_PrestacionesRow)
            Return rowRRHH_PrestacionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDPrestacion(ByVal IDPrestacion As String) As BenefitRow
            Return CType(Me.Rows.Find(New Object() {IDPrestacion}),BenefitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RRHH_PrestacionesDataTable = CType(MyBase.Clone,RRHH_PrestacionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_PrestacionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDPrestacion = MyBase.Columns("IDPrestacion")
            Me.columnNombrePrestacion = MyBase.Columns("NombrePrestacion")
            Me.columnExentaISR = MyBase.Columns("ExentaISR")
            Me.columnExentaIMSS = MyBase.Columns("ExentaIMSS")
            Me.columnDeduccion = MyBase.Columns("Deduccion")
            Me.columnVB_Code_Cliente = MyBase.Columns("VB_Code_Cliente")
            Me.columnVB_Code_Servidor = MyBase.Columns("VB_Code_Servidor")
            Me.columnIntegraSalario = MyBase.Columns("IntegraSalario")
            Me.columnClassSistema = MyBase.Columns("ClassSistema")
            Me.columnMostrar = MyBase.Columns("Mostrar")
            Me.columnIDEmpresa = MyBase.Columns("IDEmpresa")
            Me.columnPrestacionBase = MyBase.Columns("PrestacionBase")
            Me.columnSQL_Query = MyBase.Columns("SQL_Query")
            Me.columnNombreCorto = MyBase.Columns("NombreCorto")
            Me.columnPartida = MyBase.Columns("Partida")
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnClasificacion1 = MyBase.Columns("Clasificacion1")
            Me.columnClasificacion2 = MyBase.Columns("Clasificacion2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDPrestacion = New Global.System.Data.DataColumn("IDPrestacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPrestacion)
            Me.columnNombrePrestacion = New Global.System.Data.DataColumn("NombrePrestacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePrestacion)
            Me.columnExentaISR = New Global.System.Data.DataColumn("ExentaISR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExentaISR)
            Me.columnExentaIMSS = New Global.System.Data.DataColumn("ExentaIMSS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExentaIMSS)
            Me.columnDeduccion = New Global.System.Data.DataColumn("Deduccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccion)
            Me.columnVB_Code_Cliente = New Global.System.Data.DataColumn("VB_Code_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVB_Code_Cliente)
            Me.columnVB_Code_Servidor = New Global.System.Data.DataColumn("VB_Code_Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVB_Code_Servidor)
            Me.columnIntegraSalario = New Global.System.Data.DataColumn("IntegraSalario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegraSalario)
            Me.columnClassSistema = New Global.System.Data.DataColumn("ClassSistema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassSistema)
            Me.columnMostrar = New Global.System.Data.DataColumn("Mostrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrar)
            Me.columnIDEmpresa = New Global.System.Data.DataColumn("IDEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpresa)
            Me.columnPrestacionBase = New Global.System.Data.DataColumn("PrestacionBase", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrestacionBase)
            Me.columnSQL_Query = New Global.System.Data.DataColumn("SQL_Query", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQL_Query)
            Me.columnNombreCorto = New Global.System.Data.DataColumn("NombreCorto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCorto)
            Me.columnPartida = New Global.System.Data.DataColumn("Partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartida)
            Me.columnSubcuenta = New Global.System.Data.DataColumn("Subcuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnClasificacion1 = New Global.System.Data.DataColumn("Clasificacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion1)
            Me.columnClasificacion2 = New Global.System.Data.DataColumn("Clasificacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion2)
            Dim pk0(0) As Global.System.Data.DataColumn
            pk0(0) = Me.columnIDPrestacion
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", pk0, true))
            Me.columnIDPrestacion.AllowDBNull = false
            Me.columnIDPrestacion.Unique = true
            Me.columnNombrePrestacion.AllowDBNull = false
            Me.columnVB_Code_Cliente.AllowDBNull = false
            Me.columnVB_Code_Servidor.AllowDBNull = false
            Me.columnClassSistema.AllowDBNull = false
            Me.columnIDEmpresa.AllowDBNull = false
            Me.columnSQL_Query.AllowDBNull = false
            Me.columnNombreCorto.AllowDBNull = false
            Me.columnPartida.AllowDBNull = false
            Me.columnSubcuenta.AllowDBNull = false
            Me.columnClasificacion1.AllowDBNull = false
            Me.columnClasificacion2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRRHH_PrestacionesRow() As BenefitRow
            Return CType(Me.NewRow,BenefitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BenefitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BenefitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RRHH_PrestacionesRowChanged(Me, New RRHH_PrestacionesRowChangeEvent(CType(e.Row,BenefitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RRHH_PrestacionesRowChanging(Me, New RRHH_PrestacionesRowChangeEvent(CType(e.Row,BenefitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RRHH_PrestacionesRowDeleted(Me, New RRHH_PrestacionesRowChangeEvent(CType(e.Row,BenefitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RRHH_PrestacionesRowDeleting(Me, New RRHH_PrestacionesRowChangeEvent(CType(e.Row,BenefitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRRHH_PrestacionesRow(ByVal row As BenefitRow)
            Me.Rows.Remove(row)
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
            attribute2.FixedValue = "RRHH_PrestacionesDataTable"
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
    
End Class
End Namespace
