Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DetalleComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleComprasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ID, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDProducto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDProducto, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProducto)
            Me.columnCantidad = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Cantidad, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecioCosto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioCosto, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosto)
            Me.columnPrecioVenta = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioVenta, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVenta)
            Me.columnTasaIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TasaIVA, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIVA)
            Me.columnDescuento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Descuento, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnMerma = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Merma, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerma)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TipoMovimiento, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnIDDocumento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDDocumento, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnTIEPS = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TIEPS, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEPS)
            Me.columnImporteTotal = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteTotal, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteTotal)
            Me.columnTipoCambio = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TipoCambio, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Moneda, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnConceptoAdic = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ConceptoAdic, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoAdic)
            Me.columnImporteCosto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteCosto, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCosto)
            Me.columnImporteCostoTotal = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteCostoTotal, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoTotal)
            Me.columnImporteVenta = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteVenta, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVenta)
            Me.columnImporteVentaTotal = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteVentaTotal, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaTotal)
            Me.columnLote = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Lote, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnLoteRef = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.LoteRef, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoteRef)
            Me.columnLoteExistencia = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.LoteExistencia, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoteExistencia)
            Me.columnFecha = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Fecha, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnFechaCaducidad = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.FechaCaducidad, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCaducidad)
            Me.columnNumSuc = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NumSuc, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnArea = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Area, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnEstado = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Estado, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnImporteCostoIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteCostoIVA, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoIVA)
            Me.columnImporteCostoConDescuento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteCostoConDescuento, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoConDescuento)
            Me.columnAlmacen = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Almacen, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnPrecio = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Precio, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnFactor = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Factor, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactor)
            Me.columnImporteCostoTotalBruto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteCostoTotalBruto, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoTotalBruto)
            Me.columnNumeroSerie = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NumeroSerie, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroSerie)
            Me.columnNumeroParte = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NumeroParte, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroParte)
            Me.columnPorcDescuento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PorcDescuento, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcDescuento)
            Me.columnU_ID = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.U_ID, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnImporteVentaIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteVentaIVA, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaIVA)
            Me.columnImporteVentaConDescuento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteVentaConDescuento, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaConDescuento)
            Me.columnNValor1 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NValor1, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NValor2, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnNValor3 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NValor3, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnImpuesto1 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Impuesto1, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto1)
            Me.columnImpuesto2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Impuesto2, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto2)
            Me.columnImpuesto3 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Impuesto3, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto3)
            Me.columnClass1 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Class1, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClass1)
            Me.columnClass2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Class2, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClass2)
            Me.columnIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IVA, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnConfirmadoPor = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ConfirmadoPor, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmadoPor)
            Me.columnValidadoPor = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ValidadoPor, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidadoPor)
            Me.columnObservaciones = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Observaciones, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnPrecioCostoSimple = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioCostoSimple, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoSimple)
            Me.columnPrecioCostoTotalSimple = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioCostoTotalSimple, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoTotalSimple)
            Me.columnPrecioCostoIVASimple = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioCostoIVASimple, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoIVASimple)
            Me.columnPrecioCostoDescuentoSimple = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioCostoDescuentoSimple, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoDescuentoSimple)
            Me.columnTasaIEPS = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TasaIEPS, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIEPS)
            Me.columnIEPS = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IEPS, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPS)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.RetencionIVA, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.RetencionISR, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnSQLQuery = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.SQLQuery, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQLQuery)
            Me.columnIDRef = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDRef, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRef)
            Me.columnIDPromo = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDPromo, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPromo)
            Me.columnPromedioSaldoPesos = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PromedioSaldoPesos, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromedioSaldoPesos)
            Me.columnPromedioCosto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PromedioCosto, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromedioCosto)
            Me.columnIDProductoParent = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDProductoParent, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProductoParent)
            Me.columnIDObra = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDObra, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDObra)
            Me.columnIDProductoActivoFijo = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDProductoActivoFijo, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProductoActivoFijo)
            Me.columnPrecioLista = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioLista, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioLista)
            Me.columnPromo_Precio = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Promo_Precio, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromo_Precio)
            Me.columnPromo_Descuento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Promo_Descuento, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromo_Descuento)
            Me.columnPromo_Comision = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Promo_Comision, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromo_Comision)
            Me.columnComision1 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Comision1, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision1)
            Me.columnComision2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Comision2, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision2)
            Me.columnComision3 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Comision3, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision3)
            Me.columnComision4 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Comision4, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision4)
            Me.columnComision5 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Comision5, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision5)
            Me.columnFecha1 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Fecha1, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Fecha2, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha2)
            Me.columnFecha3 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Fecha3, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha3)
            Me.columnFechaCompraOriginal = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.FechaCompraOriginal, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCompraOriginal)
            Me.columnIDComision = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDComision, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDComision)
            Me.columnSAT_CuentaPredial = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Sat_CuentaPredial, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_CuentaPredial)
            Me.columnValor1 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Valor1, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor1)
            Me.columnValor2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Valor2, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor2)
            Me.columnValor3 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Valor3, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor3)
            Me.columnValor4 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Valor4, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor4)
            Me.columnValor5 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Valor5, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor5)
            Me.columnTotalGasolinasAceite = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TotalGasolinasAceite, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGasolinasAceite)
            Me.columnNombreTipoProd = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NombreTipoProd, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoProd)
            Me.columnSeleccionadoX = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.SeleccionadoX, GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionadoX)
            Me.columnU_IDDocumento = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.U_IDDocumento, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_IDDocumento)
            Me.columnTasaRetencionIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TasaRetencionIVA, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaRetencionIVA)
            Me.columnTasaRetencionISR = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TasaRetencionISR, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaRetencionISR)
            Me.columnTipoFactorIVA = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TipoFactorIVA, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFactorIVA)
            Me.columnTipoFactorISR = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.TipoFactorISR, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFactorISR)
            Me.columnFactorMonedero = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.FactorMonedero, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactorMonedero)
            Me.columnMonederoDescuentoAdicional = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.MonederoDescuentoAdicional, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonederoDescuentoAdicional)
            Me.columnMonederoDescuentoTiposProducto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.MonederoDescuentoTiposProducto, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonederoDescuentoTiposProducto)
            Me.columnMonederoDescuentoIDProductos = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.MonederoDescuentoIDProductos, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonederoDescuentoIDProductos)
            Me.columnCreatedBy = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CreatedBy, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CreatedTime, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnIDCliente = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDCliente, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnOfflineConcepto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.OfflineConcepto, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfflineConcepto)
            Me.columnOfflineMetodoPago = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.OfflineMetodoPago, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfflineMetodoPago)
            Me.columnOfflineFormaPago = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.OfflineFormaPago, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfflineFormaPago)
            Me.columnNoDeducible = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NoDeducible, GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDeducible)
            Me.columnIDGuia = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDGuia, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGuia)
            Me.columnSATUUIDComercioExt = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.SATUUIDComercioExt, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATUUIDComercioExt)
            Me.columnPaqUnidadesPack = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqUnidadesPack, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqUnidadesPack)
            Me.columnPaqPaquetes = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqPaquetes, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqPaquetes)
            Me.columnPaqCostoPack = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqCostoPack, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqCostoPack)
            Me.columnImporteVentaSubTotalIEPS = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ImporteVentaSubTotalIEPS, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaSubTotalIEPS)
            Me.columnIDResurtido = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDResurtido, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDResurtido)
            Me.columnPaqNombrePack = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqNombrePack, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqNombrePack)
            Me.columnPaqPresentacion = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqPresentacion, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqPresentacion)
            Me.columnPaqDescuentoPack = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqDescuentoPack, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqDescuentoPack)
            Me.columnPaqIDPaquete = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PaqIDPaquete, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqIDPaquete)
            Me.columnPrecioUnitarioX = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioUnitarioX, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioUnitarioX)
            Me.columnMargenUtilidad = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.MargenUtilidad, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargenUtilidad)
            Me.columnCantidadFactura = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadFactura, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadFactura)
            Me.columnPrecioFactura = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.PrecioFactura, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioFactura)
            Me.columnCantidadRecibida = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadRecibida, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadRecibida)
            Me.columnCantidadNoSolicitadada = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadNoSolicitadada, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadNoSolicitadada)
            Me.columnCantidadSinFacturar = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadSinFacturar, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadSinFacturar)
            Me.columnCantidadExedente = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadExedente, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadExedente)
            Me.columnCantidadCaducidadCorta = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadCaducidadCorta, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadCaducidadCorta)
            Me.columnCantidadCaducada = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadCaducada, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadCaducada)
            Me.columnCantidadDañada = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadDañada, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadDañada)
            Me.columnCantidadFaltante = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.CantidadFaltante, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadFaltante)
            Me.columnIDGrupo = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDGrupo, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGrupo)
            Me.columnIDSubasta = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDSubasta, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSubasta)
            Me.columnNombreProducto = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.NombreProducto, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreProducto)
            Me.columnDiferenciaPrecio = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.DiferenciaPrecio, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiferenciaPrecio)
            Me.columnDiferenciaCantidad = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.DiferenciaCantidad, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiferenciaCantidad)
            Me.columnDescuentoFactura = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.DescuentoFactura, GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoFactura)
            Me.columnIDDocDetalle = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDDocDetalle, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocDetalle)
            Me.columnIDRecepcion = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDRecepcion, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRecepcion)
            Me.columnIDRef2 = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.IDRef2, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRef2)
            Me.columnConfirmadoPorFecha = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ConfirmadoPorFecha, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmadoPorFecha)
            Me.columnValidadoPorFecha = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.ValidadoPorFecha, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidadoPorFecha)
            Me.columnToken = New Global.System.Data.DataColumn(Global.Core.EngineerClient.MB_ENR_DetalleCompras.Columnas.Token, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToken)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnIDProducto.MaxLength = 20
            Me.columnMoneda.MaxLength = 20
            Me.columnConceptoAdic.MaxLength = 132
            Me.columnImporteCosto.AllowDBNull = false
            Me.columnImporteCostoTotal.AllowDBNull = false
            Me.columnImporteVenta.AllowDBNull = false
            Me.columnImporteVentaTotal.AllowDBNull = false
            Me.columnLote.MaxLength = 120
            Me.columnLoteRef.MaxLength = 120
            Me.columnFecha.DateTimeMode = CType(Global.Singletons.PrimaryResource.GetConstant(1895852), Global.System.Data.DataSetDateTime)
            Me.columnFechaCaducidad.DateTimeMode = CType(Global.Singletons.PrimaryResource.GetConstant(1895856), Global.System.Data.DataSetDateTime)
            Me.columnArea.MaxLength = 20
            Me.columnImporteCostoIVA.AllowDBNull = false
            Me.columnImporteCostoConDescuento.AllowDBNull = false
            Me.columnAlmacen.MaxLength = 20
            Me.columnImporteCostoTotalBruto.AllowDBNull = false
            Me.columnNumeroSerie.MaxLength = 100
            Me.columnNumeroParte.MaxLength = 100
            Me.columnU_ID.MaxLength = 20
            Me.columnImporteVentaIVA.AllowDBNull = false
            Me.columnImporteVentaConDescuento.AllowDBNull = false
            Me.columnClass1.MaxLength = 20
            Me.columnClass2.MaxLength = 20
            Me.columnConfirmadoPor.MaxLength = 20
            Me.columnValidadoPor.MaxLength = 250
            Me.columnObservaciones.MaxLength = 500
            Me.columnPrecioCostoSimple.AllowDBNull = false
            Me.columnPrecioCostoTotalSimple.AllowDBNull = false
            Me.columnPrecioCostoIVASimple.AllowDBNull = false
            Me.columnPrecioCostoDescuentoSimple.AllowDBNull = false
            Me.columnSQLQuery.MaxLength = 2000
            Me.columnIDProductoParent.MaxLength = 30
            Me.columnIDObra.MaxLength = 20
            Me.columnIDProductoActivoFijo.MaxLength = 30
            Me.columnIDComision.MaxLength = 20
            Me.columnSAT_CuentaPredial.MaxLength = 250
            Me.columnValor1.MaxLength = 250
            Me.columnValor2.MaxLength = 250
            Me.columnValor3.MaxLength = 250
            Me.columnValor4.MaxLength = 250
            Me.columnValor5.MaxLength = 250
            Me.columnTotalGasolinasAceite.AllowDBNull = false
            Me.columnTipoFactorIVA.MaxLength = 50
            Me.columnTipoFactorISR.MaxLength = 50
            Me.columnMonederoDescuentoTiposProducto.MaxLength = 250
            Me.columnMonederoDescuentoIDProductos.MaxLength = 250
            Me.columnCreatedBy.MaxLength = 20
            Me.columnSATUUIDComercioExt.MaxLength = 20
            Me.columnImporteVentaSubTotalIEPS.AllowDBNull = false
            Me.columnPaqNombrePack.MaxLength = 20
            Me.columnPaqPresentacion.MaxLength = 20
            Me.columnPrecioUnitarioX.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
End Namespace
