Namespace ElraDor
Partial Public Class Auditoria_DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Comprobantes_DiarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComprobantesDiarioRow)
        
        Private columnIDDiario As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Impuesto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuesto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TasaIEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaIEPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComprobantesDiarioRow
            Get
                Return CType(Me.Rows(index),ComprobantesDiarioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As Comprobantes_DiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As Comprobantes_DiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As Comprobantes_DiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As Comprobantes_DiarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub RemoveRow(ByVal row As ComprobantesDiarioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRow( _
                    ByVal IDDiario As Integer,  _
                    ByVal Factura As String,  _
                    ByVal Fecha As Date,  _
                    ByVal SubTotal As Double,  _
                    ByVal Descuento1 As Double,  _
                    ByVal Descuento2 As Double,  _
                    ByVal Descuento3 As Double,  _
                    ByVal IVA As Double,  _
                    ByVal TasaIVA As Double,  _
                    ByVal TotalFactura As Double,  _
                    ByVal EntregadoPor As String,  _
                    ByVal ArchivoDigital As String,  _
                    ByVal RetencionIVA As Double,  _
                    ByVal RetencionISR As Double,  _
                    ByVal Impuesto1 As Double,  _
                    ByVal Impuesto2 As Double,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Moneda As String,  _
                    ByVal TipoComprobante As Integer,  _
                    ByVal TotalComprobante As Double,  _
                    ByVal TotalAntesRetenciones As Double,  _
                    ByVal TotalIVA As Double,  _
                    ByVal TotalRetencionISR As Double,  _
                    ByVal TotalRetencionIVA As Double,  _
                    ByVal ClassIETU As String,  _
                    ByVal Original As Boolean,  _
                    ByVal XML As String,  _
                    ByVal PDF As String,  _
                    ByVal Validado As Boolean,  _
                    ByVal ImporteExentoIVA As Double,  _
                    ByVal ImporteCeroIVA As Double,  _
                    ByVal DeduccionFinal1 As Double,  _
                    ByVal DeduccionFinal2 As Double,  _
                    ByVal DeduccionAntesImp1 As Double,  _
                    ByVal DeduccionAntesImp2 As Double,  _
                    ByVal Impuesto3 As Double,  _
                    ByVal Impuesto4 As Double,  _
                    ByVal TasaIEPS As Double,  _
                    ByVal IEPS As Double,  _
                    ByVal UUID As String) As ComprobantesDiarioRow
            Dim rowComprobantesDiario As ComprobantesDiarioRow = CType(Me.NewRow,ComprobantesDiarioRow)
            Dim columnValuesArray() As Object = New Object() {IDDiario, Nothing, Nothing, Factura, Fecha, SubTotal, Descuento1, Descuento2, Descuento3, IVA, TasaIVA, TotalFactura, EntregadoPor, ArchivoDigital, RetencionIVA, RetencionISR, Impuesto1, Impuesto2, TipoCambio, Moneda, TipoComprobante, TotalComprobante, TotalAntesRetenciones, TotalIVA, TotalRetencionISR, TotalRetencionIVA, ClassIETU, Original, XML, PDF, Validado, ImporteExentoIVA, ImporteCeroIVA, DeduccionFinal1, DeduccionFinal2, DeduccionAntesImp1, DeduccionAntesImp2, Impuesto3, Impuesto4, TasaIEPS, IEPS, UUID}
            rowComprobantesDiario.ItemArray = columnValuesArray
            Me.Rows.Add(rowComprobantesDiario)
            Return rowComprobantesDiario
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDDiario(ByVal IDDiario As Integer) As ComprobantesDiarioRow
            Return CType(Me.Rows.Find(New Object() {IDDiario}),ComprobantesDiarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comprobantes_DiarioDataTable = CType(MyBase.Clone,Comprobantes_DiarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comprobantes_DiarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDiario = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(63897))
            Me.columnIDDocDetalle = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68459))
            Me.columnIDDocumento = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(71343))
            Me.columnFactura = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68582))
            Me.columnFecha = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(78385))
            Me.columnSubTotal = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68363))
            Me.columnDescuento1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68690))
            Me.columnDescuento2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68738))
            Me.columnDescuento3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68786))
            Me.columnIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68380))
            Me.columnTasaIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68942))
            Me.columnTotalFactura = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68338))
            Me.columnEntregadoPor = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69020))
            Me.columnArchivoDigital = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69076))
            Me.columnRetencionIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69140))
            Me.columnRetencionISR = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69196))
            Me.columnImpuesto1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69252))
            Me.columnImpuesto2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69296))
            Me.columnTipoCambio = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69340))
            Me.columnMoneda = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69388))
            Me.columnTipoComprobante = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69420))
            Me.columnTotalComprobante = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68834))
            Me.columnTotalAntesRetenciones = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70363))
            Me.columnTotalIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69488))
            Me.columnTotalRetencionISR = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69528))
            Me.columnTotalRetencionIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69604))
            Me.columnClassIETU = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68515))
            Me.columnOriginal = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69723))
            Me.columnXML = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69763))
            Me.columnPDF = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69783))
            Me.columnValidado = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69803))
            Me.columnImporteExentoIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69843))
            Me.columnImporteCeroIVA = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69915))
            Me.columnDeduccionFinal1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69979))
            Me.columnDeduccionFinal2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70047))
            Me.columnDeduccionAntesImp1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70115))
            Me.columnDeduccionAntesImp2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70195))
            Me.columnImpuesto3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70275))
            Me.columnImpuesto4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70319))
            Me.columnTasaIEPS = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70455))
            Me.columnIEPS = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70495))
            Me.columnUUID = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70519))
        End Sub
        
    End Class
    
End Class
End Namespace
