Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DetalleComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleComprasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDetalleComprasRow( _
                    ByVal parentProductosRowByFK_DetalleCompras_Productos As ProductosRow,  _
                    ByVal Cantidad As Double,  _
                    ByVal PrecioCosto As Double,  _
                    ByVal PrecioVenta As Double,  _
                    ByVal TasaIVA As Double,  _
                    ByVal Descuento As Double,  _
                    ByVal Merma As Double,  _
                    ByVal TipoMovimiento As Integer,  _
                    ByVal parentDocumentosRowByFK_DetalleCompras_Documentos As DocumentosRow,  _
                    ByVal TIEPS As Double,  _
                    ByVal ImporteTotal As Double,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Moneda As String,  _
                    ByVal ConceptoAdic As String,  _
                    ByVal ImporteCosto As Double,  _
                    ByVal ImporteCostoTotal As Double,  _
                    ByVal ImporteVenta As Double,  _
                    ByVal ImporteVentaTotal As Double,  _
                    ByVal Lote As String,  _
                    ByVal LoteRef As String,  _
                    ByVal LoteExistencia As Double,  _
                    ByVal Fecha As Date,  _
                    ByVal FechaCaducidad As Date,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Area As String,  _
                    ByVal Estado As Integer,  _
                    ByVal ImporteCostoIVA As Double,  _
                    ByVal ImporteCostoConDescuento As Double,  _
                    ByVal Almacen As String,  _
                    ByVal Precio As Double,  _
                    ByVal Factor As Double,  _
                    ByVal ImporteCostoTotalBruto As Double,  _
                    ByVal NumeroSerie As String,  _
                    ByVal NumeroParte As String,  _
                    ByVal PorcDescuento As Double,  _
                    ByVal U_ID As String,  _
                    ByVal ImporteVentaIVA As Double,  _
                    ByVal ImporteVentaConDescuento As Double,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal NValor3 As Double,  _
                    ByVal Impuesto1 As Double,  _
                    ByVal Impuesto2 As Double,  _
                    ByVal Impuesto3 As Double,  _
                    ByVal Class1 As String,  _
                    ByVal Class2 As String,  _
                    ByVal IVA As Double,  _
                    ByVal ConfirmadoPor As String,  _
                    ByVal ValidadoPor As String,  _
                    ByVal Observaciones As String,  _
                    ByVal PrecioCostoSimple As Double,  _
                    ByVal PrecioCostoTotalSimple As Double,  _
                    ByVal PrecioCostoIVASimple As Double,  _
                    ByVal PrecioCostoDescuentoSimple As Double,  _
                    ByVal TasaIEPS As Double,  _
                    ByVal IEPS As Double,  _
                    ByVal RetencionIVA As Double,  _
                    ByVal RetencionISR As Double,  _
                    ByVal SQLQuery As String,  _
                    ByVal IDRef As Integer,  _
                    ByVal IDPromo As Integer,  _
                    ByVal PromedioSaldoPesos As Double,  _
                    ByVal PromedioCosto As Double,  _
                    ByVal IDProductoParent As String,  _
                    ByVal IDObra As String,  _
                    ByVal IDProductoActivoFijo As String,  _
                    ByVal PrecioLista As Double,  _
                    ByVal Promo_Precio As Double,  _
                    ByVal Promo_Descuento As Double,  _
                    ByVal Promo_Comision As Double,  _
                    ByVal Comision1 As Double,  _
                    ByVal Comision2 As Double,  _
                    ByVal Comision3 As Double,  _
                    ByVal Comision4 As Double,  _
                    ByVal Comision5 As Double,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal Fecha3 As Date,  _
                    ByVal FechaCompraOriginal As Date,  _
                    ByVal IDComision As String,  _
                    ByVal SAT_CuentaPredial As String,  _
                    ByVal Valor1 As String,  _
                    ByVal Valor2 As String,  _
                    ByVal Valor3 As String,  _
                    ByVal Valor4 As String,  _
                    ByVal Valor5 As String,  _
                    ByVal TotalGasolinasAceite As Double,  _
                    ByVal NombreTipoProd As String,  _
                    ByVal SeleccionadoX As Boolean,  _
                    ByVal U_IDDocumento As String,  _
                    ByVal TasaRetencionIVA As Double,  _
                    ByVal TasaRetencionISR As Double,  _
                    ByVal TipoFactorIVA As String,  _
                    ByVal TipoFactorISR As String,  _
                    ByVal FactorMonedero As Double,  _
                    ByVal MonederoDescuentoAdicional As Double,  _
                    ByVal MonederoDescuentoTiposProducto As String,  _
                    ByVal MonederoDescuentoIDProductos As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal IDCliente As Integer,  _
                    ByVal OfflineConcepto As String,  _
                    ByVal OfflineMetodoPago As String,  _
                    ByVal OfflineFormaPago As String,  _
                    ByVal NoDeducible As Boolean,  _
                    ByVal IDGuia As Integer,  _
                    ByVal SATUUIDComercioExt As String,  _
                    ByVal PaqUnidadesPack As Double,  _
                    ByVal PaqPaquetes As Double,  _
                    ByVal PaqCostoPack As Double,  _
                    ByVal ImporteVentaSubTotalIEPS As Double,  _
                    ByVal IDResurtido As Integer,  _
                    ByVal PaqNombrePack As String,  _
                    ByVal PaqPresentacion As String,  _
                    ByVal PaqDescuentoPack As Double,  _
                    ByVal PaqIDPaquete As Integer,  _
                    ByVal PrecioUnitarioX As Double,  _
                    ByVal MargenUtilidad As Double,  _
                    ByVal CantidadFactura As Double,  _
                    ByVal PrecioFactura As Double,  _
                    ByVal CantidadRecibida As Double,  _
                    ByVal CantidadNoSolicitadada As Double,  _
                    ByVal CantidadSinFacturar As Double,  _
                    ByVal CantidadExedente As Double,  _
                    ByVal CantidadCaducidadCorta As Double,  _
                    ByVal CantidadCaducada As Double,  _
                    ByVal CantidadDañada As Double,  _
                    ByVal CantidadFaltante As Double,  _
                    ByVal IDGrupo As Integer,  _
                    ByVal IDSubasta As Integer,  _
                    ByVal NombreProducto As String,  _
                    ByVal DiferenciaPrecio As Double,  _
                    ByVal DiferenciaCantidad As Double,  _
                    ByVal DescuentoFactura As Double,  _
                    ByVal IDDocDetalle As Integer,  _
                    ByVal IDRecepcion As Integer,  _
                    ByVal IDRef2 As Integer,  _
                    ByVal ConfirmadoPorFecha As Date,  _
                    ByVal ValidadoPorFecha As Date,  _
                    ByVal Token As String) As DetalleComprasRow
            Dim rowDetalleComprasRow As DetalleComprasRow = CType(Me.NewRow,DetalleComprasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Cantidad, PrecioCosto, PrecioVenta, TasaIVA, Descuento, Merma, TipoMovimiento, Nothing, TIEPS, ImporteTotal, TipoCambio, Moneda, ConceptoAdic, ImporteCosto, ImporteCostoTotal, ImporteVenta, ImporteVentaTotal, Lote, LoteRef, LoteExistencia, Fecha, FechaCaducidad, NumSuc, Area, Estado, ImporteCostoIVA, ImporteCostoConDescuento, Almacen, Precio, Factor, ImporteCostoTotalBruto, NumeroSerie, NumeroParte, PorcDescuento, U_ID, ImporteVentaIVA, ImporteVentaConDescuento, NValor1, NValor2, NValor3, Impuesto1, Impuesto2, Impuesto3, Class1, Class2, IVA, ConfirmadoPor, ValidadoPor, Observaciones, PrecioCostoSimple, PrecioCostoTotalSimple, PrecioCostoIVASimple, PrecioCostoDescuentoSimple, TasaIEPS, IEPS, RetencionIVA, RetencionISR, SQLQuery, IDRef, IDPromo, PromedioSaldoPesos, PromedioCosto, IDProductoParent, IDObra, IDProductoActivoFijo, PrecioLista, Promo_Precio, Promo_Descuento, Promo_Comision, Comision1, Comision2, Comision3, Comision4, Comision5, Fecha1, Fecha2, Fecha3, FechaCompraOriginal, IDComision, SAT_CuentaPredial, Valor1, Valor2, Valor3, Valor4, Valor5, TotalGasolinasAceite, NombreTipoProd, SeleccionadoX, U_IDDocumento, TasaRetencionIVA, TasaRetencionISR, TipoFactorIVA, TipoFactorISR, FactorMonedero, MonederoDescuentoAdicional, MonederoDescuentoTiposProducto, MonederoDescuentoIDProductos, CreatedBy, CreatedTime, IDCliente, OfflineConcepto, OfflineMetodoPago, OfflineFormaPago, NoDeducible, IDGuia, SATUUIDComercioExt, PaqUnidadesPack, PaqPaquetes, PaqCostoPack, ImporteVentaSubTotalIEPS, IDResurtido, PaqNombrePack, PaqPresentacion, PaqDescuentoPack, PaqIDPaquete, PrecioUnitarioX, MargenUtilidad, CantidadFactura, PrecioFactura, CantidadRecibida, CantidadNoSolicitadada, CantidadSinFacturar, CantidadExedente, CantidadCaducidadCorta, CantidadCaducada, CantidadDañada, CantidadFaltante, IDGrupo, IDSubasta, NombreProducto, DiferenciaPrecio, DiferenciaCantidad, DescuentoFactura, IDDocDetalle, IDRecepcion, IDRef2, ConfirmadoPorFecha, ValidadoPorFecha, Token}
            If (Not (parentProductosRowByFK_DetalleCompras_Productos) Is Nothing) Then
                columnValuesArray(0) = parentProductosRowByFK_DetalleCompras_Productos(1)
            End If
            If (Not (parentDocumentosRowByFK_DetalleCompras_Documentos) Is Nothing) Then
                columnValuesArray(8) = parentDocumentosRowByFK_DetalleCompras_Documentos(19)
            End If
            rowDetalleComprasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetalleComprasRow)
            Return rowDetalleComprasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDetalleComprasRow( _
                    ByVal parentProductosRowByFK_DetalleCompras_Productos As ProductosRow,  _
                    ByVal Cantidad As Double,  _
                    ByVal PrecioCosto As Double,  _
                    ByVal PrecioVenta As Double,  _
                    ByVal TasaIVA As Double,  _
                    ByVal Descuento As Double,  _
                    ByVal Merma As Double,  _
                    ByVal TipoMovimiento As Integer,  _
                    ByVal parentDocumentosRowByFK_DetalleCompras_Documentos As DocumentosRow,  _
                    ByVal TIEPS As Double,  _
                    ByVal ImporteTotal As Double,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Moneda As String,  _
                    ByVal ConceptoAdic As String,  _
                    ByVal Lote As String,  _
                    ByVal LoteRef As String,  _
                    ByVal LoteExistencia As Double,  _
                    ByVal Fecha As Date,  _
                    ByVal FechaCaducidad As Date,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Area As String,  _
                    ByVal Estado As Integer,  _
                    ByVal Almacen As String,  _
                    ByVal Precio As Double,  _
                    ByVal Factor As Double,  _
                    ByVal NumeroSerie As String,  _
                    ByVal NumeroParte As String,  _
                    ByVal PorcDescuento As Double,  _
                    ByVal U_ID As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal NValor3 As Double,  _
                    ByVal Impuesto1 As Double,  _
                    ByVal Impuesto2 As Double,  _
                    ByVal Impuesto3 As Double,  _
                    ByVal Class1 As String,  _
                    ByVal Class2 As String,  _
                    ByVal IVA As Double,  _
                    ByVal ConfirmadoPor As String,  _
                    ByVal ValidadoPor As String,  _
                    ByVal Observaciones As String,  _
                    ByVal TasaIEPS As Double,  _
                    ByVal IEPS As Double,  _
                    ByVal RetencionIVA As Double,  _
                    ByVal RetencionISR As Double,  _
                    ByVal SQLQuery As String,  _
                    ByVal IDRef As Integer,  _
                    ByVal IDPromo As Integer,  _
                    ByVal PromedioSaldoPesos As Double,  _
                    ByVal PromedioCosto As Double,  _
                    ByVal IDProductoParent As String,  _
                    ByVal IDObra As String,  _
                    ByVal IDProductoActivoFijo As String,  _
                    ByVal PrecioLista As Double,  _
                    ByVal Promo_Precio As Double,  _
                    ByVal Promo_Descuento As Double,  _
                    ByVal Promo_Comision As Double,  _
                    ByVal Comision1 As Double,  _
                    ByVal Comision2 As Double,  _
                    ByVal Comision3 As Double,  _
                    ByVal Comision4 As Double,  _
                    ByVal Comision5 As Double,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal Fecha3 As Date,  _
                    ByVal FechaCompraOriginal As Date,  _
                    ByVal IDComision As String,  _
                    ByVal SAT_CuentaPredial As String,  _
                    ByVal Valor1 As String,  _
                    ByVal Valor2 As String,  _
                    ByVal Valor3 As String,  _
                    ByVal Valor4 As String,  _
                    ByVal Valor5 As String,  _
                    ByVal NombreTipoProd As String,  _
                    ByVal SeleccionadoX As Boolean,  _
                    ByVal U_IDDocumento As String,  _
                    ByVal TasaRetencionIVA As Double,  _
                    ByVal TasaRetencionISR As Double,  _
                    ByVal TipoFactorIVA As String,  _
                    ByVal TipoFactorISR As String,  _
                    ByVal FactorMonedero As Double,  _
                    ByVal MonederoDescuentoAdicional As Double,  _
                    ByVal MonederoDescuentoTiposProducto As String,  _
                    ByVal MonederoDescuentoIDProductos As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal IDCliente As Integer,  _
                    ByVal OfflineConcepto As String,  _
                    ByVal OfflineMetodoPago As String,  _
                    ByVal OfflineFormaPago As String,  _
                    ByVal NoDeducible As Boolean,  _
                    ByVal IDGuia As Integer,  _
                    ByVal SATUUIDComercioExt As String,  _
                    ByVal PaqUnidadesPack As Double,  _
                    ByVal PaqPaquetes As Double,  _
                    ByVal PaqCostoPack As Double,  _
                    ByVal IDResurtido As Integer,  _
                    ByVal PaqNombrePack As String,  _
                    ByVal PaqPresentacion As String,  _
                    ByVal PaqDescuentoPack As Double,  _
                    ByVal PaqIDPaquete As Integer,  _
                    ByVal MargenUtilidad As Double,  _
                    ByVal CantidadFactura As Double,  _
                    ByVal PrecioFactura As Double,  _
                    ByVal CantidadRecibida As Double,  _
                    ByVal CantidadNoSolicitadada As Double,  _
                    ByVal CantidadSinFacturar As Double,  _
                    ByVal CantidadExedente As Double,  _
                    ByVal CantidadCaducidadCorta As Double,  _
                    ByVal CantidadCaducada As Double,  _
                    ByVal CantidadDañada As Double,  _
                    ByVal CantidadFaltante As Double,  _
                    ByVal IDGrupo As Integer,  _
                    ByVal IDSubasta As Integer,  _
                    ByVal NombreProducto As String,  _
                    ByVal DiferenciaPrecio As Double,  _
                    ByVal DiferenciaCantidad As Double,  _
                    ByVal DescuentoFactura As Double,  _
                    ByVal IDDocDetalle As Integer,  _
                    ByVal IDRecepcion As Integer,  _
                    ByVal IDRef2 As Integer,  _
                    ByVal ConfirmadoPorFecha As Date,  _
                    ByVal ValidadoPorFecha As Date,  _
                    ByVal Token As String) As DetalleComprasRow
            Dim rowDetalleComprasRow As DetalleComprasRow = CType(Me.NewRow,DetalleComprasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Cantidad, PrecioCosto, PrecioVenta, TasaIVA, Descuento, Merma, TipoMovimiento, Nothing, TIEPS, ImporteTotal, TipoCambio, Moneda, ConceptoAdic, Lote, LoteRef, LoteExistencia, Fecha, FechaCaducidad, NumSuc, Area, Estado, Almacen, Precio, Factor, NumeroSerie, NumeroParte, PorcDescuento, U_ID, NValor1, NValor2, NValor3, Impuesto1, Impuesto2, Impuesto3, Class1, Class2, IVA, ConfirmadoPor, ValidadoPor, Observaciones, TasaIEPS, IEPS, RetencionIVA, RetencionISR, SQLQuery, IDRef, IDPromo, PromedioSaldoPesos, PromedioCosto, IDProductoParent, IDObra, IDProductoActivoFijo, PrecioLista, Promo_Precio, Promo_Descuento, Promo_Comision, Comision1, Comision2, Comision3, Comision4, Comision5, Fecha1, Fecha2, Fecha3, FechaCompraOriginal, IDComision, SAT_CuentaPredial, Valor1, Valor2, Valor3, Valor4, Valor5, NombreTipoProd, SeleccionadoX, U_IDDocumento, TasaRetencionIVA, TasaRetencionISR, TipoFactorIVA, TipoFactorISR, FactorMonedero, MonederoDescuentoAdicional, MonederoDescuentoTiposProducto, MonederoDescuentoIDProductos, CreatedBy, CreatedTime, IDCliente, OfflineConcepto, OfflineMetodoPago, OfflineFormaPago, NoDeducible, IDGuia, SATUUIDComercioExt, PaqUnidadesPack, PaqPaquetes, PaqCostoPack, IDResurtido, PaqNombrePack, PaqPresentacion, PaqDescuentoPack, PaqIDPaquete, MargenUtilidad, CantidadFactura, PrecioFactura, CantidadRecibida, CantidadNoSolicitadada, CantidadSinFacturar, CantidadExedente, CantidadCaducidadCorta, CantidadCaducada, CantidadDañada, CantidadFaltante, IDGrupo, IDSubasta, NombreProducto, DiferenciaPrecio, DiferenciaCantidad, DescuentoFactura, IDDocDetalle, IDRecepcion, IDRef2, ConfirmadoPorFecha, ValidadoPorFecha, Token}
            If (Not (parentProductosRowByFK_DetalleCompras_Productos) Is Nothing) Then
                columnValuesArray(0) = parentProductosRowByFK_DetalleCompras_Productos(1)
            End If
            If (Not (parentDocumentosRowByFK_DetalleCompras_Documentos) Is Nothing) Then
                columnValuesArray(8) = parentDocumentosRowByFK_DetalleCompras_Documentos(19)
            End If
            rowDetalleComprasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetalleComprasRow)
            Return rowDetalleComprasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As DetalleComprasRow
            Return CType(Me.Rows.Find(New Object() {ID}),DetalleComprasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetalleComprasDataTable = CType(MyBase.Clone,DetalleComprasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetalleComprasDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
