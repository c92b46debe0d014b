Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Reportes_Contabilidad_DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListadoComprobantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListadoComprobantesRow)
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        Private columnFechaComprobante As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnTotalFactura As Global.System.Data.DataColumn
        
        Private columnXML As Global.System.Data.DataColumn
        
        Private columnPDF As Global.System.Data.DataColumn
        
        Private columnValidado As Global.System.Data.DataColumn
        
        Private columnOriginal As Global.System.Data.DataColumn
        
        Private columnTipoComprobante As Global.System.Data.DataColumn
        
        Private columnClassIETU As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnNombreMovimiento As Global.System.Data.DataColumn
        
        Private columnNombreSucursal As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ListadoComprobantesRowChanged As ListadoComprobantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ListadoComprobantesRowDeleting As ListadoComprobantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ListadoComprobantesRowDeleted As ListadoComprobantesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As ListadoComprobantesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddListadoComprobantesRow( _
                    ByVal NombreCliente As String,  _
                    ByVal Telefono As String,  _
                    ByVal email As String,  _
                    ByVal Fecha As Date,  _
                    ByVal Factura As String,  _
                    ByVal FechaComprobante As Date,  _
                    ByVal SubTotal As Double,  _
                    ByVal IVA As Double,  _
                    ByVal TotalFactura As Double,  _
                    ByVal XML As String,  _
                    ByVal PDF As String,  _
                    ByVal Validado As Boolean,  _
                    ByVal Original As Boolean,  _
                    ByVal TipoComprobante As Integer,  _
                    ByVal ClassIETU As String,  _
                    ByVal Tipo_Movimiento As Integer,  _
                    ByVal NombreMovimiento As String,  _
                    ByVal NombreSucursal As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal UUID As String) As ListadoComprobantesRow
            Dim rowListadoComprobantesRow As ListadoComprobantesRow = CType(Me.NewRow,ListadoComprobantesRow)
            Dim columnValuesArray() As Object = New Object() {NombreCliente, Telefono, email, Fecha, Factura, FechaComprobante, SubTotal, IVA, TotalFactura, XML, PDF, Validado, Original, TipoComprobante, ClassIETU, Tipo_Movimiento, Nothing, NombreMovimiento, NombreSucursal, CreatedBy, CreatedTime, UUID}
            rowListadoComprobantesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListadoComprobantesRow)
            Return rowListadoComprobantesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListadoComprobantesDataTable = CType(MyBase.Clone,ListadoComprobantesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListadoComprobantesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnemail = MyBase.Columns("email")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnFechaComprobante = MyBase.Columns("FechaComprobante")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnTotalFactura = MyBase.Columns("TotalFactura")
            Me.columnXML = MyBase.Columns("XML")
            Me.columnPDF = MyBase.Columns("PDF")
            Me.columnValidado = MyBase.Columns("Validado")
            Me.columnOriginal = MyBase.Columns("Original")
            Me.columnTipoComprobante = MyBase.Columns("TipoComprobante")
            Me.columnClassIETU = MyBase.Columns("ClassIETU")
            Me.columnTipoMovimiento = MyBase.Columns("Tipo_Movimiento")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnNombreMovimiento = MyBase.Columns("NombreMovimiento")
            Me.columnNombreSucursal = MyBase.Columns("NombreSucursal")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnEMP_NOMBRE = MyBase.Columns("EMP_NOMBRE")
            Me.columnEMP_RUC = MyBase.Columns("EMP_RUC")
            Me.columnEMP_DIRECCION = MyBase.Columns("EMP_DIRECCION")
            Me.columnCOM_FECHA = MyBase.Columns("COM_FECHA")
            Me.columnCOM_DESCRIPCION = MyBase.Columns("COM_DESCRIPCION")
            Me.columnCOM_FECHAANULACION = MyBase.Columns("COM_FECHAANULACION")
            Me.columnCOM_TOTALDEBE = MyBase.Columns("COM_TOTALDEBE")
            Me.columnCOM_TOTALHABER = MyBase.Columns("COM_TOTALHABER")
            Me.columnCOM_DIFERENCIA = MyBase.Columns("COM_DIFERENCIA")
            Me.columnTIP_COMPROBA = MyBase.Columns("TIP_COMPROBA")
            Me.columnCOM_ESTADO = MyBase.Columns("COM_ESTADO")
            Me.columnCOM_ANULADO = MyBase.Columns("COM_ANULADO")
            Me.columnFEC_APROBADO = MyBase.Columns("FEC_APROBADO")
            Me.columnID = MyBase.Columns("ID")
            Me.columnCOM_NUMERO = MyBase.Columns("COM_NUMERO")
            Me.columnNRO_ASIENTOCONT = MyBase.Columns("NRO_ASIENTOCONT")
            Me.columnNRO_COMPROBANTE = MyBase.Columns("NRO_COMPROBANTE")
            Me.columnPROY_CODIGO = MyBase.Columns("PROY_CODIGO")
            Me.columnPROY_NOMBRE = MyBase.Columns("PROY_NOMBRE")
            Me.columnCEN_CODIGO = MyBase.Columns("CEN_CODIGO")
            Me.columnAUD_FECHAHORAGREACION = MyBase.Columns("AUD_FECHAHORAGREACION")
            Me.columnAUD_USUARIOGRABA = MyBase.Columns("AUD_USUARIOGRABA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnFechaComprobante = New Global.System.Data.DataColumn("FechaComprobante", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaComprobante)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnXML = New Global.System.Data.DataColumn("XML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXML)
            Me.columnPDF = New Global.System.Data.DataColumn("PDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDF)
            Me.columnValidado = New Global.System.Data.DataColumn("Validado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidado)
            Me.columnOriginal = New Global.System.Data.DataColumn("Original", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginal)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnClassIETU = New Global.System.Data.DataColumn("ClassIETU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassIETU)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("Tipo_Movimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnNombreMovimiento = New Global.System.Data.DataColumn("NombreMovimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreMovimiento)
            Me.columnNombreSucursal = New Global.System.Data.DataColumn("NombreSucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSucursal)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnNombreCliente.MaxLength = 100
            Me.columnTelefono.MaxLength = 20
            Me.columnemail.MaxLength = 100
            Me.columnFactura.MaxLength = 30
            Me.columnIVA.AllowDBNull = false
            Me.columnXML.MaxLength = 100
            Me.columnPDF.MaxLength = 100
            Me.columnValidado.ReadOnly = true
            Me.columnOriginal.ReadOnly = true
            Me.columnClassIETU.MaxLength = 10
            Me.columnIDDocumento.AutoIncrement = true
            Me.columnIDDocumento.AutoIncrementSeed = -1
            Me.columnIDDocumento.AutoIncrementStep = -1
            Me.columnIDDocumento.AllowDBNull = false
            Me.columnIDDocumento.ReadOnly = true
            Me.columnNombreMovimiento.MaxLength = 100
            Me.columnNombreSucursal.MaxLength = 100
            Me.columnCreatedBy.MaxLength = 200
            Me.columnUUID.MaxLength = 100
            Me.columnEMP_NOMBRE = New Global.System.Data.DataColumn("EMP_NOMBRE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_NOMBRE)
            Me.columnEMP_RUC = New Global.System.Data.DataColumn("EMP_RUC", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_RUC)
            Me.columnEMP_DIRECCION = New Global.System.Data.DataColumn("EMP_DIRECCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DIRECCION)
            Me.columnCOM_FECHA = New Global.System.Data.DataColumn("COM_FECHA", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_FECHA)
            Me.columnCOM_DESCRIPCION = New Global.System.Data.DataColumn("COM_DESCRIPCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_DESCRIPCION)
            Me.columnCOM_FECHAANULACION = New Global.System.Data.DataColumn("COM_FECHAANULACION", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_FECHAANULACION)
            Me.columnCOM_TOTALDEBE = New Global.System.Data.DataColumn("COM_TOTALDEBE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_TOTALDEBE)
            Me.columnCOM_TOTALHABER = New Global.System.Data.DataColumn("COM_TOTALHABER", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_TOTALHABER)
            Me.columnCOM_DIFERENCIA = New Global.System.Data.DataColumn("COM_DIFERENCIA", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_DIFERENCIA)
            Me.columnTIP_COMPROBA = New Global.System.Data.DataColumn("TIP_COMPROBA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP_COMPROBA)
            Me.columnCOM_ESTADO = New Global.System.Data.DataColumn("COM_ESTADO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_ESTADO)
            Me.columnCOM_ANULADO = New Global.System.Data.DataColumn("COM_ANULADO", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_ANULADO)
            Me.columnFEC_APROBADO = New Global.System.Data.DataColumn("FEC_APROBADO", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_APROBADO)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCOM_NUMERO = New Global.System.Data.DataColumn("COM_NUMERO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_NUMERO)
            Me.columnNRO_ASIENTOCONT = New Global.System.Data.DataColumn("NRO_ASIENTOCONT", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRO_ASIENTOCONT)
            Me.columnNRO_COMPROBANTE = New Global.System.Data.DataColumn("NRO_COMPROBANTE", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRO_COMPROBANTE)
            Me.columnPROY_CODIGO = New Global.System.Data.DataColumn("PROY_CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROY_CODIGO)
            Me.columnPROY_NOMBRE = New Global.System.Data.DataColumn("PROY_NOMBRE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROY_NOMBRE)
            Me.columnCEN_CODIGO = New Global.System.Data.DataColumn("CEN_CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEN_CODIGO)
            Me.columnAUD_FECHAHORAGREACION = New Global.System.Data.DataColumn("AUD_FECHAHORAGREACION", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUD_FECHAHORAGREACION)
            Me.columnAUD_USUARIOGRABA = New Global.System.Data.DataColumn("AUD_USUARIOGRABA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUD_USUARIOGRABA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewListadoComprobantesRow() As ListadoComprobantesRow
            Return CType(Me.NewRow,ListadoComprobantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListadoComprobantesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListadoComprobantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ListadoComprobantesRowChanged(Me, New ListadoComprobantesRowChangeEvent(CType(e.Row,ListadoComprobantesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ListadoComprobantesRowChanging(Me, New ListadoComprobantesRowChangeEvent(CType(e.Row,ListadoComprobantesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ListadoComprobantesRowDeleted(Me, New ListadoComprobantesRowChangeEvent(CType(e.Row,ListadoComprobantesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ListadoComprobantesRowDeleting(Me, New ListadoComprobantesRowChangeEvent(CType(e.Row,ListadoComprobantesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListadoComprobantesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Reportes_Contabilidad_DS = New Reportes_Contabilidad_DS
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
            attribute2.FixedValue = "ListadoComprobantesDataTable"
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
    Partial Public Class EstadoVariacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquityVariationRow)
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnNombreCuenta As Global.System.Data.DataColumn
        
        Private columnSaldoInicial As Global.System.Data.DataColumn
        
        Private columnMovimiento2013 As Global.System.Data.DataColumn
        
        Private columnSaldo2013 As Global.System.Data.DataColumn
        
        Private columnMovimiento2014 As Global.System.Data.DataColumn
        
        Private columnSaldo2014 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstadoVariaciones"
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
        Public ReadOnly Property SubcuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SaldoInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Movimiento2013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimiento2013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Saldo2013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo2013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Movimiento2014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimiento2014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Saldo2014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo2014
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
