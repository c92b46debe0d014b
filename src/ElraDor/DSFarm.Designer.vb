Namespace ElraDor
Partial Public Class DSFarm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosRow2)
        
        Private columnIDProducto As Global.System.Data.DataColumn
        
        Private columnNombreProducto As Global.System.Data.DataColumn
        
        Private columnPresentacion As Global.System.Data.DataColumn
        
        Private columnIDTipoProd As Global.System.Data.DataColumn
        
        Private columnPPrecioCosto As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnDescuentoMax As Global.System.Data.DataColumn
        
        Private columnPTasaIVA As Global.System.Data.DataColumn
        
        Private columnPTasaIEPS As Global.System.Data.DataColumn
        
        Private columnIDEmpresa As Global.System.Data.DataColumn
        
        Private columnInventariable As Global.System.Data.DataColumn
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnNParte As Global.System.Data.DataColumn
        
        Private columnNSerie As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnSKU As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        Private columnECO As Global.System.Data.DataColumn
        
        Private columnMotorSerie As Global.System.Data.DataColumn
        
        Private columnFechaCompra As Global.System.Data.DataColumn
        
        Private columnAnaquel As Global.System.Data.DataColumn
        
        Private columnAnaquel_Nivel As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnVBCode As Global.System.Data.DataColumn
        
        Private columnSQLCode As Global.System.Data.DataColumn
        
        Private columnCodigoBarra As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnPorcGanancia As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnCuentaAlmacen As Global.System.Data.DataColumn
        
        Private columnCuentaCosto As Global.System.Data.DataColumn
        
        Private columnCuentaDepreciacion As Global.System.Data.DataColumn
        
        Private columnCuentaIngresos As Global.System.Data.DataColumn
        
        Private columnCuentaDescuento As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnNValor4 As Global.System.Data.DataColumn
        
        Private columnNValor5 As Global.System.Data.DataColumn
        
        Private columnNValor6 As Global.System.Data.DataColumn
        
        Private columnCampo1 As Global.System.Data.DataColumn
        
        Private columnCampo2 As Global.System.Data.DataColumn
        
        Private columnCampo3 As Global.System.Data.DataColumn
        
        Private columnCampo4 As Global.System.Data.DataColumn
        
        Private columnCampo5 As Global.System.Data.DataColumn
        
        Private columnCampo6 As Global.System.Data.DataColumn
        
        Private columnPresentacionUnidad As Global.System.Data.DataColumn
        
        Private columnEquivalente1Presentacion As Global.System.Data.DataColumn
        
        Private columnEquivalente1Unidad As Global.System.Data.DataColumn
        
        Private columnEquivalente2Presentacion As Global.System.Data.DataColumn
        
        Private columnEquivalente2Unidad As Global.System.Data.DataColumn
        
        Private columnClase As Global.System.Data.DataColumn
        
        Private columnGrupo As Global.System.Data.DataColumn
        
        Private columnCodigoBarraAuto As Global.System.Data.DataColumn
        
        Private columnWeb_Mostrar As Global.System.Data.DataColumn
        
        Private columnWeb_Oferta As Global.System.Data.DataColumn
        
        Private columnSAT_ClaveProducto As Global.System.Data.DataColumn
        
        Private columnSAT_ClaveUnidad As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnTalla As Global.System.Data.DataColumn
        
        Private columnCodigoBarraAuto2 As Global.System.Data.DataColumn
        
        Private columnEstadoProducto As Global.System.Data.DataColumn
        
        Private columnMonedaBase As Global.System.Data.DataColumn
        
        Private columnClaseSistema As Global.System.Data.DataColumn
        
        Private columnPFactorMonedero As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoAdicional As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoTiposProducto As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoIDProductos As Global.System.Data.DataColumn
        
        Private columnComisionVenta1 As Global.System.Data.DataColumn
        
        Private columnComisionVenta2 As Global.System.Data.DataColumn
        
        Private columnComisionVenta3 As Global.System.Data.DataColumn
        
        Private columnComisionVenta4 As Global.System.Data.DataColumn
        
        Private columnComisionVenta5 As Global.System.Data.DataColumn
        
        Private columnNombreAlternativoFactura As Global.System.Data.DataColumn
        
        Private columnMonedaBaseCompra As Global.System.Data.DataColumn
        
        Private columnModoCotizacion As Global.System.Data.DataColumn
        
        Private columnSATObjetoImpuesto As Global.System.Data.DataColumn
        
        Private columnSATPesoBrutoKG As Global.System.Data.DataColumn
        
        Private columnSATPesoNetoKG As Global.System.Data.DataColumn
        
        Private columnETPermSCT As Global.System.Data.DataColumn
        
        Private columnETNumPermisoSCT As Global.System.Data.DataColumn
        
        Private columnETConfigVehicular As Global.System.Data.DataColumn
        
        Private columnETAseguraRespCivil As Global.System.Data.DataColumn
        
        Private columnETPolizaRespCivil As Global.System.Data.DataColumn
        
        Private columnETAseguraCarga As Global.System.Data.DataColumn
        
        Private columnETPolizaCarga As Global.System.Data.DataColumn
        
        Private columnETPrimaSeguro As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnETRemolqueTipo As Global.System.Data.DataColumn
        
        Private columnETRemolquePlacas As Global.System.Data.DataColumn
        
        Private columnETRemolqueTipo2 As Global.System.Data.DataColumn
        
        Private columnETRemolquePlacas2 As Global.System.Data.DataColumn
        
        Private columnCodigosAlternos As Global.System.Data.DataColumn
        
        Private columnCosteoPV1 As Global.System.Data.DataColumn
        
        Private columnCosteoPV2 As Global.System.Data.DataColumn
        
        Private columnCosteoPV3 As Global.System.Data.DataColumn
        
        Private columnCosteoPV4 As Global.System.Data.DataColumn
        
        Private columnCosteoPV5 As Global.System.Data.DataColumn
        
        Private columnCosteoPV6 As Global.System.Data.DataColumn
        
        Private columnCosteoPV7 As Global.System.Data.DataColumn
        
        Private columnCosteoPV8 As Global.System.Data.DataColumn
        
        Private columnCosteoPV9 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDProducto = MyBase.Columns("IDProducto")
            Me.columnNombreProducto = MyBase.Columns("NombreProducto")
            Me.columnPresentacion = MyBase.Columns("Presentacion")
            Me.columnIDTipoProd = MyBase.Columns("IDTipoProd")
            Me.columnPPrecioCosto = MyBase.Columns("PPrecioCosto")
            Me.columnPPrecioVenta1 = MyBase.Columns("PPrecioVenta1")
            Me.columnPPrecioVenta2 = MyBase.Columns("PPrecioVenta2")
            Me.columnPPrecioVenta3 = MyBase.Columns("PPrecioVenta3")
            Me.columnPPrecioVenta4 = MyBase.Columns("PPrecioVenta4")
            Me.columnPPrecioVenta5 = MyBase.Columns("PPrecioVenta5")
            Me.columnDescuentoMax = MyBase.Columns("DescuentoMax")
            Me.columnPTasaIVA = MyBase.Columns("PTasaIVA")
            Me.columnPTasaIEPS = MyBase.Columns("PTasaIEPS")
            Me.columnIDEmpresa = MyBase.Columns("IDEmpresa")
            Me.columnInventariable = MyBase.Columns("Inventariable")
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnNParte = MyBase.Columns("NParte")
            Me.columnNSerie = MyBase.Columns("NSerie")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnSKU = MyBase.Columns("SKU")
            Me.columnPlacas = MyBase.Columns("Placas")
            Me.columnECO = MyBase.Columns("ECO")
            Me.columnMotorSerie = MyBase.Columns("MotorSerie")
            Me.columnFechaCompra = MyBase.Columns("FechaCompra")
            Me.columnAnaquel = MyBase.Columns("Anaquel")
            Me.columnAnaquel_Nivel = MyBase.Columns("Anaquel_Nivel")
            Me.columnCategoria1 = MyBase.Columns("Categoria1")
            Me.columnCategoria2 = MyBase.Columns("Categoria2")
            Me.columnFechaBaja = MyBase.Columns("FechaBaja")
            Me.columnVBCode = MyBase.Columns("VBCode")
            Me.columnSQLCode = MyBase.Columns("SQLCode")
            Me.columnCodigoBarra = MyBase.Columns("CodigoBarra")
            Me.columnPPrecioVenta6 = MyBase.Columns("PPrecioVenta6")
            Me.columnPPrecioVenta7 = MyBase.Columns("PPrecioVenta7")
            Me.columnPPrecioVenta8 = MyBase.Columns("PPrecioVenta8")
            Me.columnPPrecioVenta9 = MyBase.Columns("PPrecioVenta9")
            Me.columnPPrecioVenta10 = MyBase.Columns("PPrecioVenta10")
            Me.columnPorcGanancia = MyBase.Columns("PorcGanancia")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnCuentaAlmacen = MyBase.Columns("CuentaAlmacen")
            Me.columnCuentaCosto = MyBase.Columns("CuentaCosto")
            Me.columnCuentaDepreciacion = MyBase.Columns("CuentaDepreciacion")
            Me.columnCuentaIngresos = MyBase.Columns("CuentaIngresos")
            Me.columnCuentaDescuento = MyBase.Columns("CuentaDescuento")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnNValor4 = MyBase.Columns("NValor4")
            Me.columnNValor5 = MyBase.Columns("NValor5")
            Me.columnNValor6 = MyBase.Columns("NValor6")
            Me.columnCampo1 = MyBase.Columns("Campo1")
            Me.columnCampo2 = MyBase.Columns("Campo2")
            Me.columnCampo3 = MyBase.Columns("Campo3")
            Me.columnCampo4 = MyBase.Columns("Campo4")
            Me.columnCampo5 = MyBase.Columns("Campo5")
            Me.columnCampo6 = MyBase.Columns("Campo6")
            Me.columnPresentacionUnidad = MyBase.Columns("PresentacionUnidad")
            Me.columnEquivalente1Presentacion = MyBase.Columns("Equivalente1Presentacion")
            Me.columnEquivalente1Unidad = MyBase.Columns("Equivalente1Unidad")
            Me.columnEquivalente2Presentacion = MyBase.Columns("Equivalente2Presentacion")
            Me.columnEquivalente2Unidad = MyBase.Columns("Equivalente2Unidad")
            Me.columnClase = MyBase.Columns("Clase")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnCodigoBarraAuto = MyBase.Columns("CodigoBarraAuto")
            Me.columnWeb_Mostrar = MyBase.Columns("Web_Mostrar")
            Me.columnWeb_Oferta = MyBase.Columns("Web_Oferta")
            Me.columnSAT_ClaveProducto = MyBase.Columns("SAT_ClaveProducto")
            Me.columnSAT_ClaveUnidad = MyBase.Columns("SAT_ClaveUnidad")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnTalla = MyBase.Columns("Talla")
            Me.columnCodigoBarraAuto2 = MyBase.Columns("CodigoBarraAuto2")
            Me.columnEstadoProducto = MyBase.Columns("EstadoProducto")
            Me.columnMonedaBase = MyBase.Columns("MonedaBase")
            Me.columnClaseSistema = MyBase.Columns("ClaseSistema")
            Me.columnPFactorMonedero = MyBase.Columns("PFactorMonedero")
            Me.columnMonederoDescuentoAdicional = MyBase.Columns("MonederoDescuentoAdicional")
            Me.columnMonederoDescuentoTiposProducto = MyBase.Columns("MonederoDescuentoTiposProducto")
            Me.columnMonederoDescuentoIDProductos = MyBase.Columns("MonederoDescuentoIDProductos")
            Me.columnComisionVenta1 = MyBase.Columns("ComisionVenta1")
            Me.columnComisionVenta2 = MyBase.Columns("ComisionVenta2")
            Me.columnComisionVenta3 = MyBase.Columns("ComisionVenta3")
            Me.columnComisionVenta4 = MyBase.Columns("ComisionVenta4")
            Me.columnComisionVenta5 = MyBase.Columns("ComisionVenta5")
            Me.columnNombreAlternativoFactura = MyBase.Columns("NombreAlternativoFactura")
            Me.columnMonedaBaseCompra = MyBase.Columns("MonedaBaseCompra")
            Me.columnModoCotizacion = MyBase.Columns("ModoCotizacion")
            Me.columnSATObjetoImpuesto = MyBase.Columns("SATObjetoImpuesto")
            Me.columnSATPesoBrutoKG = MyBase.Columns("SATPesoBrutoKG")
            Me.columnSATPesoNetoKG = MyBase.Columns("SATPesoNetoKG")
            Me.columnETPermSCT = MyBase.Columns("ETPermSCT")
            Me.columnETNumPermisoSCT = MyBase.Columns("ETNumPermisoSCT")
            Me.columnETConfigVehicular = MyBase.Columns("ETConfigVehicular")
            Me.columnETAseguraRespCivil = MyBase.Columns("ETAseguraRespCivil")
            Me.columnETPolizaRespCivil = MyBase.Columns("ETPolizaRespCivil")
            Me.columnETAseguraCarga = MyBase.Columns("ETAseguraCarga")
            Me.columnETPolizaCarga = MyBase.Columns("ETPolizaCarga")
            Me.columnETPrimaSeguro = MyBase.Columns("ETPrimaSeguro")
            Me.columnCantidadPPrecioVenta2 = MyBase.Columns("CantidadPPrecioVenta2")
            Me.columnCantidadPPrecioVenta3 = MyBase.Columns("CantidadPPrecioVenta3")
            Me.columnCantidadPPrecioVenta4 = MyBase.Columns("CantidadPPrecioVenta4")
            Me.columnCantidadPPrecioVenta5 = MyBase.Columns("CantidadPPrecioVenta5")
            Me.columnCantidadPPrecioVenta6 = MyBase.Columns("CantidadPPrecioVenta6")
            Me.columnCantidadPPrecioVenta7 = MyBase.Columns("CantidadPPrecioVenta7")
            Me.columnCantidadPPrecioVenta8 = MyBase.Columns("CantidadPPrecioVenta8")
            Me.columnCantidadPPrecioVenta9 = MyBase.Columns("CantidadPPrecioVenta9")
            Me.columnCantidadPPrecioVenta10 = MyBase.Columns("CantidadPPrecioVenta10")
            Me.columnETRemolqueTipo = MyBase.Columns("ETRemolqueTipo")
            Me.columnETRemolquePlacas = MyBase.Columns("ETRemolquePlacas")
            Me.columnETRemolqueTipo2 = MyBase.Columns("ETRemolqueTipo2")
            Me.columnETRemolquePlacas2 = MyBase.Columns("ETRemolquePlacas2")
            Me.columnCodigosAlternos = MyBase.Columns("CodigosAlternos")
            Me.columnCosteoPV1 = MyBase.Columns("CosteoPV1")
            Me.columnCosteoPV2 = MyBase.Columns("CosteoPV2")
            Me.columnCosteoPV3 = MyBase.Columns("CosteoPV3")
            Me.columnCosteoPV4 = MyBase.Columns("CosteoPV4")
            Me.columnCosteoPV5 = MyBase.Columns("CosteoPV5")
            Me.columnCosteoPV6 = MyBase.Columns("CosteoPV6")
            Me.columnCosteoPV7 = MyBase.Columns("CosteoPV7")
            Me.columnCosteoPV8 = MyBase.Columns("CosteoPV8")
            Me.columnCosteoPV9 = MyBase.Columns("CosteoPV9")
            Me.columnId_producto = MyBase.Columns("Id_producto")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnId_proveedor = MyBase.Columns("Id_proveedor")
            Me.columnnContabilidad = MyBase.Columns("nContabilidad")
            Me.columnStock = MyBase.Columns("Stock")
            Me.columnStock_Minimo = MyBase.Columns("Stock_Minimo")
            Me.columnHoras_espectativa_vida = MyBase.Columns("Horas_espectativa_vida")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnD_fisico = MyBase.Columns("D_fisico")
            Me.columnD_liquido = MyBase.Columns("D_liquido")
            Me.columnMetros_cuadrados = MyBase.Columns("Metros_cuadrados")
            Me.columnLongitud = MyBase.Columns("Longitud")
            Me.columnAnchura = MyBase.Columns("Anchura")
            Me.columnId_grupo_producto = MyBase.Columns("Id_grupo_producto")
            Me.columnId_subgrupo_concepto = MyBase.Columns("Id_subgrupo_concepto")
            Me.columnGrupo_producto = MyBase.Columns("Grupo_producto")
            Me.columnSubgrupo_producto = MyBase.Columns("Subgrupo_producto")
            Me.columnProducto_cliente = MyBase.Columns("Producto_cliente")
            Me.columnFoto_producto = MyBase.Columns("Foto_producto")
            Me.columnPuesto_producto = MyBase.Columns("Puesto_producto")
            Me.columnUlt_num_producto = MyBase.Columns("Ult_num_producto")
            Me.columnTipo_producto = MyBase.Columns("Tipo_producto")
            Me.columnId_unidad_calculo = MyBase.Columns("Id_unidad_calculo")
            Me.columnId_unidad_compra = MyBase.Columns("Id_unidad_compra")
            Me.columnId_unidad_venta = MyBase.Columns("Id_unidad_venta")
            Me.columnFecha_inicio_descuento_fami = MyBase.Columns("Fecha_inicio_descuento_fami")
            Me.columnCuenta_venta_entro_UE = MyBase.Columns("Cuenta_venta_entro_UE")
            Me.columnCuenta_venta_fuera_UE = MyBase.Columns("Cuenta_venta_fuera_UE")
            Me.columnCuenta_compra_norten = MyBase.Columns("Cuenta_compra_norten")
            Me.columnCuenta_compra_sur = MyBase.Columns("Cuenta_compra_sur")
            Me.columnFec_Baja = MyBase.Columns("Fec_Baja")
            Me.columnFrecuencia_uso_diario = MyBase.Columns("Frecuencia_uso_diario")
            Me.columnFrecuencia_uso_semanal = MyBase.Columns("Frecuencia_uso_semanal")
            Me.columnCuenta_retencion_IRPF = MyBase.Columns("Cuenta_retencion_IRPF")
            Me.columnImporte_coste_prevision = MyBase.Columns("Importe_coste_prevision")
            Me.columnCoste_prev_hora_planta = MyBase.Columns("Coste_prev_hora_planta")
            Me.columnMes_descuento_fami = MyBase.Columns("Mes_descuento_fami")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnAltura = MyBase.Columns("Altura")
            Me.columnVolumen = MyBase.Columns("Volumen")
            Me.columnEspesor = MyBase.Columns("Espesor")
            Me.columnRadio = MyBase.Columns("Radio")
            Me.columnFormato_2d_neo4j = MyBase.Columns("Formato_2d_neo4j")
            Me.columnIdProductoBodega = MyBase.Columns("IdProductoBodega")
            Me.columnIdBodega = MyBase.Columns("IdBodega")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnPrecioId = MyBase.Columns("PrecioId")
            Me.columnProductoDesc = MyBase.Columns("ProductoDesc")
            Me.columnCantidadOferta = MyBase.Columns("CantidadOferta")
            Me.columnPorcientoOferta = MyBase.Columns("PorcientoOferta")
            Me.columnCambiarPrecio = MyBase.Columns("CambiarPrecio")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnTipoPrecio = MyBase.Columns("TipoPrecio")
            Me.columnCantidadMayorista = MyBase.Columns("CantidadMayorista")
            Me.columnImporteIva = MyBase.Columns("ImporteIva")
            Me.columnImporteDescuento = MyBase.Columns("ImporteDescuento")
            Me.columnPorcientoDescuento = MyBase.Columns("PorcientoDescuento")
            Me.columnImporteElaborado = MyBase.Columns("ImporteElaborado")
            Me.columnLargo = MyBase.Columns("Largo")
            Me.columnRespuesta = MyBase.Columns("Respuesta")
            Me.columnIdOrdenReparacion = MyBase.Columns("IdOrdenReparacion")
            Me.columnCantidadVendidas = MyBase.Columns("CantidadVendidas")
            Me.columnSimular = MyBase.Columns("Simular")
            Me.columnCombinado = MyBase.Columns("Combinado")
            Me.columnIdMoneda = MyBase.Columns("IdMoneda")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnMonedasBilletes = MyBase.Columns("MonedasBilletes")
            Me.columnVencidoId = MyBase.Columns("VencidoId")
            Me.columnSerialesProdSerieEntradas = MyBase.Columns("SerialesProdSerieEntradas")
            Me.columnIdMonedaBilletes = MyBase.Columns("IdMonedaBilletes")
            Me.columnBuscar = MyBase.Columns("Buscar")
            Me.columnDocumentoOp = MyBase.Columns("DocumentoOp")
            Me.columnMontoReembolso = MyBase.Columns("MontoReembolso")
            Me.columnIsDroped = MyBase.Columns("IsDroped")
            Me.columnFacturar = MyBase.Columns("Facturar")
            Me.columnAcumulativo = MyBase.Columns("Acumulativo")
            Me.columnSerialesProdSerieSalidas = MyBase.Columns("SerialesProdSerieSalidas")
            Me.columnEspecificacionesP = MyBase.Columns("EspecificacionesP")
            Me.columnIdDocumentoCotizacion = MyBase.Columns("IdDocumentoCotizacion")
            Me.columnExportadoD = MyBase.Columns("ExportadoD")
            Me.columnIdMonedaImporteOrigen = MyBase.Columns("IdMonedaImporteOrigen")
            Me.columnEntreCalles = MyBase.Columns("EntreCalles")
            Me.columnConsecutivo = MyBase.Columns("Consecutivo")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnIdPais = MyBase.Columns("IdPais")
            Me.columnIdCliente = MyBase.Columns("IdCliente")
        End Sub
        
    End Class
    
End Class
End Namespace
