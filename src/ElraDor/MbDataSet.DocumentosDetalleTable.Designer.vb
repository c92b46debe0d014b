Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosDetalleRow)
        
        Private columnIDDocDetalle As Global.System.Data.DataColumn
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnDescuento1 As Global.System.Data.DataColumn
        
        Private columnDescuento2 As Global.System.Data.DataColumn
        
        Private columnDescuento3 As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnTasaIVA As Global.System.Data.DataColumn
        
        Private columnTotalFactura As Global.System.Data.DataColumn
        
        Private columnEntregadoPor As Global.System.Data.DataColumn
        
        Private columnArchivoDigital As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnRetencionISR As Global.System.Data.DataColumn
        
        Private columnImpuesto1 As Global.System.Data.DataColumn
        
        Private columnImpuesto2 As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnTipoComprobante As Global.System.Data.DataColumn
        
        Private columnTotalComprobante As Global.System.Data.DataColumn
        
        Private columnTotalAntesRetenciones As Global.System.Data.DataColumn
        
        Private columnTotalIVA As Global.System.Data.DataColumn
        
        Private columnTotalRetencionISR As Global.System.Data.DataColumn
        
        Private columnTotalRetencionIVA As Global.System.Data.DataColumn
        
        Private columnClassIETU As Global.System.Data.DataColumn
        
        Private columnOriginal As Global.System.Data.DataColumn
        
        Private columnXML As Global.System.Data.DataColumn
        
        Private columnPDF As Global.System.Data.DataColumn
        
        Private columnValidado As Global.System.Data.DataColumn
        
        Private columnImporteExentoIVA As Global.System.Data.DataColumn
        
        Private columnImporteCeroIVA As Global.System.Data.DataColumn
        
        Private columnDeduccionFinal1 As Global.System.Data.DataColumn
        
        Private columnDeduccionFinal2 As Global.System.Data.DataColumn
        
        Private columnDeduccionAntesImp1 As Global.System.Data.DataColumn
        
        Private columnDeduccionAntesImp2 As Global.System.Data.DataColumn
        
        Private columnImpuesto3 As Global.System.Data.DataColumn
        
        Private columnImpuesto4 As Global.System.Data.DataColumn
        
        Private columnTasaIEPS As Global.System.Data.DataColumn
        
        Private columnIEPS As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnSerieFolio As Global.System.Data.DataColumn
        
        Private columnCondiciones As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowChanging As DocumentosDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowChanged As DocumentosDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowDeleting As DocumentosDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowDeleted As DocumentosDetalleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocumentosDetalleRow(ByVal row As DocumentosDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocumentosDetalleRow(ByVal parentDocumentosRowByFK_DocumentosDetalle_Documentos As DocumentosRow, ByVal Factura As String, ByVal Fecha As Date, ByVal SubTotal As Double, ByVal Descuento1 As Double, ByVal Descuento2 As Double, ByVal Descuento3 As Double, ByVal IVA As Double, ByVal TasaIVA As Double, ByVal TotalFactura As Double, ByVal EntregadoPor As String, ByVal ArchivoDigital As String, ByVal RetencionIVA As Double, ByVal RetencionISR As Double, ByVal Impuesto1 As Double, ByVal Impuesto2 As Double, ByVal TipoCambio As Double, ByVal Moneda As String, ByVal TipoComprobante As Integer, ByVal TotalComprobante As Double, ByVal TotalAntesRetenciones As Double, ByVal TotalIVA As Double, ByVal TotalRetencionISR As Double, ByVal TotalRetencionIVA As Double, ByVal ClassIETU As String, ByVal Original As Boolean, ByVal XML As String, ByVal PDF As String, ByVal Validado As Boolean, ByVal ImporteExentoIVA As Double, ByVal ImporteCeroIVA As Double, ByVal DeduccionFinal1 As Double, ByVal DeduccionFinal2 As Double, ByVal DeduccionAntesImp1 As Double, ByVal DeduccionAntesImp2 As Double, ByVal Impuesto3 As Double, ByVal Impuesto4 As Double, ByVal TasaIEPS As Double, ByVal IEPS As Double, ByVal UUID As String, ByVal RFC As String, ByVal MetodoPago As String, ByVal FormaPago As String, ByVal SerieFolio As String, ByVal Condiciones As String) As DocumentosDetalleRow
            Dim rowDocumentosDetalleRow As DocumentosDetalleRow = CType(Me.NewRow,DocumentosDetalleRow)
            Dim columnValuesArray() As Object =  New Object() {Nothing, Nothing, Factura, Fecha, SubTotal, Descuento1, Descuento2, Descuento3, IVA, TasaIVA, TotalFactura, EntregadoPor, ArchivoDigital, RetencionIVA, RetencionISR, Impuesto1, Impuesto2, TipoCambio, Moneda, TipoComprobante, TotalComprobante, TotalAntesRetenciones, TotalIVA, TotalRetencionISR, TotalRetencionIVA, ClassIETU, Original, XML, PDF, Validado, ImporteExentoIVA, ImporteCeroIVA, DeduccionFinal1, DeduccionFinal2, DeduccionAntesImp1, DeduccionAntesImp2, Impuesto3, Impuesto4, TasaIEPS, IEPS, UUID, RFC, MetodoPago, FormaPago, SerieFolio, Condiciones}
            If (Not (parentDocumentosRowByFK_DocumentosDetalle_Documentos) Is Nothing) Then
                columnValuesArray(1) = parentDocumentosRowByFK_DocumentosDetalle_Documentos(0)
            End If
            rowDocumentosDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentosDetalleRow)
            Return rowDocumentosDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDDocDetalle(ByVal IDDocDetalle As Integer) As DocumentosDetalleRow
            Return CType(Me.Rows.Find(New Object() {IDDocDetalle}),DocumentosDetalleRow)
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
            Me.columnImporteExentoIVA = MyBase.Columns("ImporteExentoIVA")
            Me.columnImporteCeroIVA = MyBase.Columns("ImporteCeroIVA")
            Me.columnDeduccionFinal1 = MyBase.Columns("DeduccionFinal1")
            Me.columnDeduccionFinal2 = MyBase.Columns("DeduccionFinal2")
            Me.columnDeduccionAntesImp1 = MyBase.Columns("DeduccionAntesImp1")
            Me.columnDeduccionAntesImp2 = MyBase.Columns("DeduccionAntesImp2")
            Me.columnImpuesto3 = MyBase.Columns("Impuesto3")
            Me.columnImpuesto4 = MyBase.Columns("Impuesto4")
            Me.columnTasaIEPS = MyBase.Columns("TasaIEPS")
            Me.columnIEPS = MyBase.Columns("IEPS")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnSerieFolio = MyBase.Columns("SerieFolio")
            Me.columnCondiciones = MyBase.Columns("Condiciones")
        End Sub
        
    End Class
    
End Class
End Namespace
