Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DetalleComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleComprasRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDProducto As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecioCosto As Global.System.Data.DataColumn
        
        Private columnPrecioVenta As Global.System.Data.DataColumn
        
        Private columnTasaIVA As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnMerma As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnTIEPS As Global.System.Data.DataColumn
        
        Private columnImporteTotal As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnConceptoAdic As Global.System.Data.DataColumn
        
        Private columnImporteCosto As Global.System.Data.DataColumn
        
        Private columnImporteCostoTotal As Global.System.Data.DataColumn
        
        Private columnImporteVenta As Global.System.Data.DataColumn
        
        Private columnImporteVentaTotal As Global.System.Data.DataColumn
        
        Private columnLote As Global.System.Data.DataColumn
        
        Private columnLoteRef As Global.System.Data.DataColumn
        
        Private columnLoteExistencia As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnFechaCaducidad As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnImporteCostoIVA As Global.System.Data.DataColumn
        
        Private columnImporteCostoConDescuento As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnFactor As Global.System.Data.DataColumn
        
        Private columnImporteCostoTotalBruto As Global.System.Data.DataColumn
        
        Private columnNumeroSerie As Global.System.Data.DataColumn
        
        Private columnNumeroParte As Global.System.Data.DataColumn
        
        Private columnPorcDescuento As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnImporteVentaIVA As Global.System.Data.DataColumn
        
        Private columnImporteVentaConDescuento As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnImpuesto1 As Global.System.Data.DataColumn
        
        Private columnImpuesto2 As Global.System.Data.DataColumn
        
        Private columnImpuesto3 As Global.System.Data.DataColumn
        
        Private columnClass1 As Global.System.Data.DataColumn
        
        Private columnClass2 As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnConfirmadoPor As Global.System.Data.DataColumn
        
        Private columnValidadoPor As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnPrecioCostoSimple As Global.System.Data.DataColumn
        
        Private columnPrecioCostoTotalSimple As Global.System.Data.DataColumn
        
        Private columnPrecioCostoIVASimple As Global.System.Data.DataColumn
        
        Private columnPrecioCostoDescuentoSimple As Global.System.Data.DataColumn
        
        Private columnTasaIEPS As Global.System.Data.DataColumn
        
        Private columnIEPS As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnRetencionISR As Global.System.Data.DataColumn
        
        Private columnSQLQuery As Global.System.Data.DataColumn
        
        Private columnIDRef As Global.System.Data.DataColumn
        
        Private columnIDPromo As Global.System.Data.DataColumn
        
        Private columnPromedioSaldoPesos As Global.System.Data.DataColumn
        
        Private columnPromedioCosto As Global.System.Data.DataColumn
        
        Private columnIDProductoParent As Global.System.Data.DataColumn
        
        Private columnIDObra As Global.System.Data.DataColumn
        
        Private columnIDProductoActivoFijo As Global.System.Data.DataColumn
        
        Private columnPrecioLista As Global.System.Data.DataColumn
        
        Private columnPromo_Precio As Global.System.Data.DataColumn
        
        Private columnPromo_Descuento As Global.System.Data.DataColumn
        
        Private columnPromo_Comision As Global.System.Data.DataColumn
        
        Private columnComision1 As Global.System.Data.DataColumn
        
        Private columnComision2 As Global.System.Data.DataColumn
        
        Private columnComision3 As Global.System.Data.DataColumn
        
        Private columnComision4 As Global.System.Data.DataColumn
        
        Private columnComision5 As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnFecha3 As Global.System.Data.DataColumn
        
        Private columnFechaCompraOriginal As Global.System.Data.DataColumn
        
        Private columnIDComision As Global.System.Data.DataColumn
        
        Private columnSAT_CuentaPredial As Global.System.Data.DataColumn
        
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        Private columnValor4 As Global.System.Data.DataColumn
        
        Private columnValor5 As Global.System.Data.DataColumn
        
        Private columnTotalGasolinasAceite As Global.System.Data.DataColumn
        
        Private columnNombreTipoProd As Global.System.Data.DataColumn
        
        Private columnSeleccionadoX As Global.System.Data.DataColumn
        
        Private columnU_IDDocumento As Global.System.Data.DataColumn
        
        Private columnTasaRetencionIVA As Global.System.Data.DataColumn
        
        Private columnTasaRetencionISR As Global.System.Data.DataColumn
        
        Private columnTipoFactorIVA As Global.System.Data.DataColumn
        
        Private columnTipoFactorISR As Global.System.Data.DataColumn
        
        Private columnFactorMonedero As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoAdicional As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoTiposProducto As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoIDProductos As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnOfflineConcepto As Global.System.Data.DataColumn
        
        Private columnOfflineMetodoPago As Global.System.Data.DataColumn
        
        Private columnOfflineFormaPago As Global.System.Data.DataColumn
        
        Private columnNoDeducible As Global.System.Data.DataColumn
        
        Private columnIDGuia As Global.System.Data.DataColumn
        
        Private columnSATUUIDComercioExt As Global.System.Data.DataColumn
        
        Private columnPaqUnidadesPack As Global.System.Data.DataColumn
        
        Private columnPaqPaquetes As Global.System.Data.DataColumn
        
        Private columnPaqCostoPack As Global.System.Data.DataColumn
        
        Private columnImporteVentaSubTotalIEPS As Global.System.Data.DataColumn
        
        Private columnIDResurtido As Global.System.Data.DataColumn
        
        Private columnPaqNombrePack As Global.System.Data.DataColumn
        
        Private columnPaqPresentacion As Global.System.Data.DataColumn
        
        Private columnPaqDescuentoPack As Global.System.Data.DataColumn
        
        Private columnPaqIDPaquete As Global.System.Data.DataColumn
        
        Private columnPrecioUnitarioX As Global.System.Data.DataColumn
        
        Private columnMargenUtilidad As Global.System.Data.DataColumn
        
        Private columnCantidadFactura As Global.System.Data.DataColumn
        
        Private columnPrecioFactura As Global.System.Data.DataColumn
        
        Private columnCantidadRecibida As Global.System.Data.DataColumn
        
        Private columnCantidadNoSolicitadada As Global.System.Data.DataColumn
        
        Private columnCantidadSinFacturar As Global.System.Data.DataColumn
        
        Private columnCantidadExedente As Global.System.Data.DataColumn
        
        Private columnCantidadCaducidadCorta As Global.System.Data.DataColumn
        
        Private columnCantidadCaducada As Global.System.Data.DataColumn
        
        Private columnCantidadDañada As Global.System.Data.DataColumn
        
        Private columnCantidadFaltante As Global.System.Data.DataColumn
        
        Private columnIDGrupo As Global.System.Data.DataColumn
        
        Private columnIDSubasta As Global.System.Data.DataColumn
        
        Private columnNombreProducto As Global.System.Data.DataColumn
        
        Private columnDiferenciaPrecio As Global.System.Data.DataColumn
        
        Private columnDiferenciaCantidad As Global.System.Data.DataColumn
        
        Private columnDescuentoFactura As Global.System.Data.DataColumn
        
        Private columnIDDocDetalle As Global.System.Data.DataColumn
        
        Private columnIDRecepcion As Global.System.Data.DataColumn
        
        Private columnIDRef2 As Global.System.Data.DataColumn
        
        Private columnConfirmadoPorFecha As Global.System.Data.DataColumn
        
        Private columnValidadoPorFecha As Global.System.Data.DataColumn
        
        Private columnToken As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDProducto = MyBase.Columns("IDProducto")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecioCosto = MyBase.Columns("PrecioCosto")
            Me.columnPrecioVenta = MyBase.Columns("PrecioVenta")
            Me.columnTasaIVA = MyBase.Columns("TasaIVA")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnMerma = MyBase.Columns("Merma")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnTIEPS = MyBase.Columns("TIEPS")
            Me.columnImporteTotal = MyBase.Columns("ImporteTotal")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnConceptoAdic = MyBase.Columns("ConceptoAdic")
            Me.columnImporteCosto = MyBase.Columns("ImporteCosto")
            Me.columnImporteCostoTotal = MyBase.Columns("ImporteCostoTotal")
            Me.columnImporteVenta = MyBase.Columns("ImporteVenta")
            Me.columnImporteVentaTotal = MyBase.Columns("ImporteVentaTotal")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnLoteRef = MyBase.Columns("LoteRef")
            Me.columnLoteExistencia = MyBase.Columns("LoteExistencia")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnFechaCaducidad = MyBase.Columns("FechaCaducidad")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnImporteCostoIVA = MyBase.Columns("ImporteCostoIVA")
            Me.columnImporteCostoConDescuento = MyBase.Columns("ImporteCostoConDescuento")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnImporteCostoTotalBruto = MyBase.Columns("ImporteCostoTotalBruto")
            Me.columnNumeroSerie = MyBase.Columns("NumeroSerie")
            Me.columnNumeroParte = MyBase.Columns("NumeroParte")
            Me.columnPorcDescuento = MyBase.Columns("PorcDescuento")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnImporteVentaIVA = MyBase.Columns("ImporteVentaIVA")
            Me.columnImporteVentaConDescuento = MyBase.Columns("ImporteVentaConDescuento")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnImpuesto1 = MyBase.Columns("Impuesto1")
            Me.columnImpuesto2 = MyBase.Columns("Impuesto2")
            Me.columnImpuesto3 = MyBase.Columns("Impuesto3")
            Me.columnClass1 = MyBase.Columns("Class1")
            Me.columnClass2 = MyBase.Columns("Class2")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnConfirmadoPor = MyBase.Columns("ConfirmadoPor")
            Me.columnValidadoPor = MyBase.Columns("ValidadoPor")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnPrecioCostoSimple = MyBase.Columns("PrecioCostoSimple")
            Me.columnPrecioCostoTotalSimple = MyBase.Columns("PrecioCostoTotalSimple")
            Me.columnPrecioCostoIVASimple = MyBase.Columns("PrecioCostoIVASimple")
            Me.columnPrecioCostoDescuentoSimple = MyBase.Columns("PrecioCostoDescuentoSimple")
            Me.columnTasaIEPS = MyBase.Columns("TasaIEPS")
            Me.columnIEPS = MyBase.Columns("IEPS")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnRetencionISR = MyBase.Columns("RetencionISR")
            Me.columnSQLQuery = MyBase.Columns("SQLQuery")
            Me.columnIDRef = MyBase.Columns("IDRef")
            Me.columnIDPromo = MyBase.Columns("IDPromo")
            Me.columnPromedioSaldoPesos = MyBase.Columns("PromedioSaldoPesos")
            Me.columnPromedioCosto = MyBase.Columns("PromedioCosto")
            Me.columnIDProductoParent = MyBase.Columns("IDProductoParent")
            Me.columnIDObra = MyBase.Columns("IDObra")
            Me.columnIDProductoActivoFijo = MyBase.Columns("IDProductoActivoFijo")
            Me.columnPrecioLista = MyBase.Columns("PrecioLista")
            Me.columnPromo_Precio = MyBase.Columns("Promo_Precio")
            Me.columnPromo_Descuento = MyBase.Columns("Promo_Descuento")
            Me.columnPromo_Comision = MyBase.Columns("Promo_Comision")
            Me.columnComision1 = MyBase.Columns("Comision1")
            Me.columnComision2 = MyBase.Columns("Comision2")
            Me.columnComision3 = MyBase.Columns("Comision3")
            Me.columnComision4 = MyBase.Columns("Comision4")
            Me.columnComision5 = MyBase.Columns("Comision5")
            Me.columnFecha1 = MyBase.Columns("Fecha1")
            Me.columnFecha2 = MyBase.Columns("Fecha2")
            Me.columnFecha3 = MyBase.Columns("Fecha3")
            Me.columnFechaCompraOriginal = MyBase.Columns("FechaCompraOriginal")
            Me.columnIDComision = MyBase.Columns("IDComision")
            Me.columnSAT_CuentaPredial = MyBase.Columns("SAT_CuentaPredial")
            Me.columnValor1 = MyBase.Columns("Valor1")
            Me.columnValor2 = MyBase.Columns("Valor2")
            Me.columnValor3 = MyBase.Columns("Valor3")
            Me.columnValor4 = MyBase.Columns("Valor4")
            Me.columnValor5 = MyBase.Columns("Valor5")
            Me.columnTotalGasolinasAceite = MyBase.Columns("TotalGasolinasAceite")
            Me.columnNombreTipoProd = MyBase.Columns("NombreTipoProd")
            Me.columnSeleccionadoX = MyBase.Columns("SeleccionadoX")
            Me.columnU_IDDocumento = MyBase.Columns("U_IDDocumento")
            Me.columnTasaRetencionIVA = MyBase.Columns("TasaRetencionIVA")
            Me.columnTasaRetencionISR = MyBase.Columns("TasaRetencionISR")
            Me.columnTipoFactorIVA = MyBase.Columns("TipoFactorIVA")
            Me.columnTipoFactorISR = MyBase.Columns("TipoFactorISR")
            Me.columnFactorMonedero = MyBase.Columns("FactorMonedero")
            Me.columnMonederoDescuentoAdicional = MyBase.Columns("MonederoDescuentoAdicional")
            Me.columnMonederoDescuentoTiposProducto = MyBase.Columns("MonederoDescuentoTiposProducto")
            Me.columnMonederoDescuentoIDProductos = MyBase.Columns("MonederoDescuentoIDProductos")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnOfflineConcepto = MyBase.Columns("OfflineConcepto")
            Me.columnOfflineMetodoPago = MyBase.Columns("OfflineMetodoPago")
            Me.columnOfflineFormaPago = MyBase.Columns("OfflineFormaPago")
            Me.columnNoDeducible = MyBase.Columns("NoDeducible")
            Me.columnIDGuia = MyBase.Columns("IDGuia")
            Me.columnSATUUIDComercioExt = MyBase.Columns("SATUUIDComercioExt")
            Me.columnPaqUnidadesPack = MyBase.Columns("PaqUnidadesPack")
            Me.columnPaqPaquetes = MyBase.Columns("PaqPaquetes")
            Me.columnPaqCostoPack = MyBase.Columns("PaqCostoPack")
            Me.columnImporteVentaSubTotalIEPS = MyBase.Columns("ImporteVentaSubTotalIEPS")
            Me.columnIDResurtido = MyBase.Columns("IDResurtido")
            Me.columnPaqNombrePack = MyBase.Columns("PaqNombrePack")
            Me.columnPaqPresentacion = MyBase.Columns("PaqPresentacion")
            Me.columnPaqDescuentoPack = MyBase.Columns("PaqDescuentoPack")
            Me.columnPaqIDPaquete = MyBase.Columns("PaqIDPaquete")
            Me.columnPrecioUnitarioX = MyBase.Columns("PrecioUnitarioX")
            Me.columnMargenUtilidad = MyBase.Columns("MargenUtilidad")
            Me.columnCantidadFactura = MyBase.Columns("CantidadFactura")
            Me.columnPrecioFactura = MyBase.Columns("PrecioFactura")
            Me.columnCantidadRecibida = MyBase.Columns("CantidadRecibida")
            Me.columnCantidadNoSolicitadada = MyBase.Columns("CantidadNoSolicitadada")
            Me.columnCantidadSinFacturar = MyBase.Columns("CantidadSinFacturar")
            Me.columnCantidadExedente = MyBase.Columns("CantidadExedente")
            Me.columnCantidadCaducidadCorta = MyBase.Columns("CantidadCaducidadCorta")
            Me.columnCantidadCaducada = MyBase.Columns("CantidadCaducada")
            Me.columnCantidadDañada = MyBase.Columns("CantidadDañada")
            Me.columnCantidadFaltante = MyBase.Columns("CantidadFaltante")
            Me.columnIDGrupo = MyBase.Columns("IDGrupo")
            Me.columnIDSubasta = MyBase.Columns("IDSubasta")
            Me.columnNombreProducto = MyBase.Columns("NombreProducto")
            Me.columnDiferenciaPrecio = MyBase.Columns("DiferenciaPrecio")
            Me.columnDiferenciaCantidad = MyBase.Columns("DiferenciaCantidad")
            Me.columnDescuentoFactura = MyBase.Columns("DescuentoFactura")
            Me.columnIDDocDetalle = MyBase.Columns("IDDocDetalle")
            Me.columnIDRecepcion = MyBase.Columns("IDRecepcion")
            Me.columnIDRef2 = MyBase.Columns("IDRef2")
            Me.columnConfirmadoPorFecha = MyBase.Columns("ConfirmadoPorFecha")
            Me.columnValidadoPorFecha = MyBase.Columns("ValidadoPorFecha")
            Me.columnToken = MyBase.Columns("Token")
        End Sub
        
    End Class
    
End Class
End Namespace
