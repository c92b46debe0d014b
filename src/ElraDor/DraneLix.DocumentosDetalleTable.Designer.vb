Namespace ElraDor
Partial Public Class DraneLix
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentosDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosDetalleRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoComprobante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalComprobante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalAntesRetencionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAntesRetenciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalRetencionISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRetencionISR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalRetencionIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRetencionIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClassIETUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassIETU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property XMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PDFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosDetalleRow2
            Get
                Return CType(Me.Rows(index),DocumentosDetalleRow2)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As DocumentosDetalleRow2)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddRow(ByVal IDDocumento As DocumentosRow2, ByVal Factura As String, ByVal Fecha As Date, ByVal SubTotal As Double, ByVal Descuento1 As Double, ByVal Descuento2 As Double, ByVal Descuento3 As Double, ByVal IVA As Double, ByVal TasaIVA As Double, ByVal TotalFactura As Double, ByVal EntregadoPor As String, ByVal ArchivoDigital As String, ByVal RetencionIVA As Double, ByVal RetencionISR As Double, ByVal Impuesto1 As Double, ByVal Impuesto2 As Double, ByVal TipoCambio As Double, ByVal Moneda As String, ByVal TipoComprobante As Integer, ByVal TotalComprobante As Double, ByVal TotalAntesRetenciones As Double, ByVal TotalIVA As Double, ByVal TotalRetencionISR As Double, ByVal TotalRetencionIVA As Double, ByVal ClassIETU As String, ByVal Original As Boolean, ByVal XML As String, ByVal PDF As String, ByVal Validado As Boolean) As DocumentosDetalleRow2
            Dim rowDocumentosDetalleRow As DocumentosDetalleRow2 = CType(Me.NewRow,DocumentosDetalleRow2)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Factura, Fecha, SubTotal, Descuento1, Descuento2, Descuento3, IVA, TasaIVA, TotalFactura, EntregadoPor, ArchivoDigital, RetencionIVA, RetencionISR, Impuesto1, Impuesto2, TipoCambio, Moneda, TipoComprobante, TotalComprobante, TotalAntesRetenciones, TotalIVA, TotalRetencionISR, TotalRetencionIVA, ClassIETU, Original, XML, PDF, Validado}
            If (Not (IDDocumento) Is Nothing) Then
                columnValuesArray(1) = IDDocumento(0)
            End If
            rowDocumentosDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentosDetalleRow)
            Return rowDocumentosDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindById(ByVal IDDocDetalle As Integer) As DocumentosDetalleRow2
            Return CType(Me.Rows.Find(New Object() {IDDocDetalle}),DocumentosDetalleRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentosDetalleDataTable = CType(MyBase.Clone,DocumentosDetalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentosDetalleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDocDetalle = MyBase.Columns("IDDocDetalle")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnDescuento1 = MyBase.Columns("Descuento1")
            Me.columnDescuento2 = MyBase.Columns("Descuento2")
            Me.columnDescuento3 = MyBase.Columns("Descuento3")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnTasaIVA = MyBase.Columns("TasaIVA")
            Me.columnTotalFactura = MyBase.Columns("TotalFactura")
            Me.columnEntregadoPor = MyBase.Columns("EntregadoPor")
            Me.columnArchivoDigital = MyBase.Columns("ArchivoDigital")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnRetencionISR = MyBase.Columns("RetencionISR")
            Me.columnImpuesto1 = MyBase.Columns("Impuesto1")
            Me.columnImpuesto2 = MyBase.Columns("Impuesto2")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnTipoComprobante = MyBase.Columns("TipoComprobante")
            Me.columnTotalComprobante = MyBase.Columns("TotalComprobante")
            Me.columnTotalAntesRetenciones = MyBase.Columns("TotalAntesRetenciones")
            Me.columnTotalIVA = MyBase.Columns("TotalIVA")
            Me.columnTotalRetencionISR = MyBase.Columns("TotalRetencionISR")
            Me.columnTotalRetencionIVA = MyBase.Columns("TotalRetencionIVA")
            Me.columnClassIETU = MyBase.Columns("ClassIETU")
            Me.columnOriginal = MyBase.Columns("Original")
            Me.columnXML = MyBase.Columns("XML")
            Me.columnPDF = MyBase.Columns("PDF")
            Me.columnValidado = MyBase.Columns("Validado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDDocDetalle = New Global.System.Data.DataColumn("IDDocDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocDetalle)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnDescuento1 = New Global.System.Data.DataColumn("Descuento1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento1)
            Me.columnDescuento2 = New Global.System.Data.DataColumn("Descuento2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento2)
            Me.columnDescuento3 = New Global.System.Data.DataColumn("Descuento3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento3)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTasaIVA = New Global.System.Data.DataColumn("TasaIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIVA)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnEntregadoPor = New Global.System.Data.DataColumn("EntregadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregadoPor)
            Me.columnArchivoDigital = New Global.System.Data.DataColumn("ArchivoDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivoDigital)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn("RetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnImpuesto1 = New Global.System.Data.DataColumn("Impuesto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto1)
            Me.columnImpuesto2 = New Global.System.Data.DataColumn("Impuesto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto2)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnTotalComprobante = New Global.System.Data.DataColumn("TotalComprobante", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComprobante)
            Me.columnTotalAntesRetenciones = New Global.System.Data.DataColumn("TotalAntesRetenciones", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAntesRetenciones)
            Me.columnTotalIVA = New Global.System.Data.DataColumn("TotalIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVA)
            Me.columnTotalRetencionISR = New Global.System.Data.DataColumn("TotalRetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionISR)
            Me.columnTotalRetencionIVA = New Global.System.Data.DataColumn("TotalRetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionIVA)
            Me.columnClassIETU = New Global.System.Data.DataColumn("ClassIETU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassIETU)
            Me.columnOriginal = New Global.System.Data.DataColumn("Original", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginal)
            Me.columnXML = New Global.System.Data.DataColumn("XML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXML)
            Me.columnPDF = New Global.System.Data.DataColumn("PDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDF)
            Me.columnValidado = New Global.System.Data.DataColumn("Validado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDocDetalle}, true))
            Me.columnIDDocDetalle.AutoIncrement = true
            Me.columnIDDocDetalle.AutoIncrementSeed = -1
            Me.columnIDDocDetalle.AutoIncrementStep = -1
            Me.columnIDDocDetalle.AllowDBNull = false
            Me.columnIDDocDetalle.ReadOnly = true
            Me.columnIDDocDetalle.Unique = true
            Me.columnFactura.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnEntregadoPor.AllowDBNull = false
            Me.columnArchivoDigital.AllowDBNull = false
            Me.columnMoneda.AllowDBNull = false
            Me.columnTotalComprobante.ReadOnly = true
            Me.columnTotalAntesRetenciones.ReadOnly = true
            Me.columnTotalIVA.ReadOnly = true
            Me.columnTotalRetencionISR.ReadOnly = true
            Me.columnTotalRetencionIVA.ReadOnly = true
            Me.columnClassIETU.AllowDBNull = false
            Me.columnXML.AllowDBNull = false
            Me.columnPDF.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocumentosDetalleRow() As DocumentosDetalleRow2
            Return CType(Me.NewRow,DocumentosDetalleRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentosDetalleRow2(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentosDetalleRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RowChanged(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RowChanging(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RowDeleted(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RowDeleting(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
