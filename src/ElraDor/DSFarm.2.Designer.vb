Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class DSFarm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitializeColumns2()
            Me.columnIDProducto = New Global.System.Data.DataColumn("IDProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProducto)
            Me.columnNombreProducto = New Global.System.Data.DataColumn("NombreProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreProducto)
            Me.columnPresentacion = New Global.System.Data.DataColumn("Presentacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentacion)
            Me.columnIDTipoProd = New Global.System.Data.DataColumn("IDTipoProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTipoProd)
            Me.columnPPrecioCosto = New Global.System.Data.DataColumn("PPrecioCosto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioCosto)
            Me.columnPPrecioVenta1 = New Global.System.Data.DataColumn("PPrecioVenta1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta1)
            Me.columnPPrecioVenta2 = New Global.System.Data.DataColumn("PPrecioVenta2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta2)
            Me.columnPPrecioVenta3 = New Global.System.Data.DataColumn("PPrecioVenta3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta3)
            Me.columnPPrecioVenta4 = New Global.System.Data.DataColumn("PPrecioVenta4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta4)
            Me.columnPPrecioVenta5 = New Global.System.Data.DataColumn("PPrecioVenta5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta5)
            Me.columnDescuentoMax = New Global.System.Data.DataColumn("DescuentoMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoMax)
            Me.columnPTasaIVA = New Global.System.Data.DataColumn("PTasaIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTasaIVA)
            Me.columnPTasaIEPS = New Global.System.Data.DataColumn("PTasaIEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTasaIEPS)
            Me.columnIDEmpresa = New Global.System.Data.DataColumn("IDEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpresa)
            Me.columnInventariable = New Global.System.Data.DataColumn("Inventariable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventariable)
            Me.columnSubcuenta = New Global.System.Data.DataColumn("Subcuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnNParte = New Global.System.Data.DataColumn("NParte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNParte)
            Me.columnNSerie = New Global.System.Data.DataColumn("NSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSerie)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnSKU = New Global.System.Data.DataColumn("SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKU)
            Me.columnPlacas = New Global.System.Data.DataColumn("Placas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacas)
            Me.columnECO = New Global.System.Data.DataColumn("ECO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECO)
            Me.columnMotorSerie = New Global.System.Data.DataColumn("MotorSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotorSerie)
            Me.columnFechaCompra = New Global.System.Data.DataColumn("FechaCompra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCompra)
            Me.columnAnaquel = New Global.System.Data.DataColumn("Anaquel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaquel)
            Me.columnAnaquel_Nivel = New Global.System.Data.DataColumn("Anaquel_Nivel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaquel_Nivel)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnCategoria2 = New Global.System.Data.DataColumn("Categoria2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria2)
            Me.columnFechaBaja = New Global.System.Data.DataColumn("FechaBaja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaBaja)
            Me.columnVBCode = New Global.System.Data.DataColumn("VBCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCode)
            Me.columnSQLCode = New Global.System.Data.DataColumn("SQLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQLCode)
            Me.columnCodigoBarra = New Global.System.Data.DataColumn("CodigoBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarra)
            Me.columnPPrecioVenta6 = New Global.System.Data.DataColumn("PPrecioVenta6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta6)
            Me.columnPPrecioVenta7 = New Global.System.Data.DataColumn("PPrecioVenta7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta7)
            Me.columnPPrecioVenta8 = New Global.System.Data.DataColumn("PPrecioVenta8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta8)
            Me.columnPPrecioVenta9 = New Global.System.Data.DataColumn("PPrecioVenta9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta9)
            Me.columnPPrecioVenta10 = New Global.System.Data.DataColumn("PPrecioVenta10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrecioVenta10)
            Me.columnPorcGanancia = New Global.System.Data.DataColumn("PorcGanancia", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcGanancia)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnCuentaAlmacen = New Global.System.Data.DataColumn("CuentaAlmacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaAlmacen)
            Me.columnCuentaCosto = New Global.System.Data.DataColumn("CuentaCosto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaCosto)
            Me.columnCuentaDepreciacion = New Global.System.Data.DataColumn("CuentaDepreciacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaDepreciacion)
            Me.columnCuentaIngresos = New Global.System.Data.DataColumn("CuentaIngresos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaIngresos)
            Me.columnCuentaDescuento = New Global.System.Data.DataColumn("CuentaDescuento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaDescuento)
            Me.columnNValor3 = New Global.System.Data.DataColumn("NValor3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnNValor4 = New Global.System.Data.DataColumn("NValor4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor4)
            Me.columnNValor5 = New Global.System.Data.DataColumn("NValor5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor5)
            Me.columnNValor6 = New Global.System.Data.DataColumn("NValor6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor6)
            Me.columnCampo1 = New Global.System.Data.DataColumn("Campo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo1)
            Me.columnCampo2 = New Global.System.Data.DataColumn("Campo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo2)
            Me.columnCampo3 = New Global.System.Data.DataColumn("Campo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo3)
            Me.columnCampo4 = New Global.System.Data.DataColumn("Campo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo4)
            Me.columnCampo5 = New Global.System.Data.DataColumn("Campo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo5)
            Me.columnCampo6 = New Global.System.Data.DataColumn("Campo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo6)
            Me.columnPresentacionUnidad = New Global.System.Data.DataColumn("PresentacionUnidad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentacionUnidad)
            Me.columnEquivalente1Presentacion = New Global.System.Data.DataColumn("Equivalente1Presentacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquivalente1Presentacion)
            Me.columnEquivalente1Unidad = New Global.System.Data.DataColumn("Equivalente1Unidad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquivalente1Unidad)
            Me.columnEquivalente2Presentacion = New Global.System.Data.DataColumn("Equivalente2Presentacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquivalente2Presentacion)
            Me.columnEquivalente2Unidad = New Global.System.Data.DataColumn("Equivalente2Unidad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquivalente2Unidad)
            Me.columnClase = New Global.System.Data.DataColumn("Clase", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClase)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnCodigoBarraAuto = New Global.System.Data.DataColumn("CodigoBarraAuto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarraAuto)
            Me.columnWeb_Mostrar = New Global.System.Data.DataColumn("Web_Mostrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb_Mostrar)
            Me.columnWeb_Oferta = New Global.System.Data.DataColumn("Web_Oferta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb_Oferta)
            Me.columnSAT_ClaveProducto = New Global.System.Data.DataColumn("SAT_ClaveProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_ClaveProducto)
            Me.columnSAT_ClaveUnidad = New Global.System.Data.DataColumn("SAT_ClaveUnidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_ClaveUnidad)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnTalla = New Global.System.Data.DataColumn("Talla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalla)
            Me.columnCodigoBarraAuto2 = New Global.System.Data.DataColumn("CodigoBarraAuto2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarraAuto2)
            Me.columnEstadoProducto = New Global.System.Data.DataColumn("EstadoProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoProducto)
            Me.columnMonedaBase = New Global.System.Data.DataColumn("MonedaBase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonedaBase)
            Me.columnClaseSistema = New Global.System.Data.DataColumn("ClaseSistema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaseSistema)
            Me.columnPFactorMonedero = New Global.System.Data.DataColumn("PFactorMonedero", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFactorMonedero)
            Me.columnMonederoDescuentoAdicional = New Global.System.Data.DataColumn("MonederoDescuentoAdicional", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonederoDescuentoAdicional)
            Me.columnMonederoDescuentoTiposProducto = New Global.System.Data.DataColumn("MonederoDescuentoTiposProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonederoDescuentoTiposProducto)
            Me.columnMonederoDescuentoIDProductos = New Global.System.Data.DataColumn("MonederoDescuentoIDProductos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonederoDescuentoIDProductos)
            Me.columnComisionVenta1 = New Global.System.Data.DataColumn("ComisionVenta1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionVenta1)
            Me.columnComisionVenta2 = New Global.System.Data.DataColumn("ComisionVenta2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionVenta2)
            Me.columnComisionVenta3 = New Global.System.Data.DataColumn("ComisionVenta3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionVenta3)
            Me.columnComisionVenta4 = New Global.System.Data.DataColumn("ComisionVenta4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionVenta4)
            Me.columnComisionVenta5 = New Global.System.Data.DataColumn("ComisionVenta5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionVenta5)
            Me.columnNombreAlternativoFactura = New Global.System.Data.DataColumn("NombreAlternativoFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAlternativoFactura)
            Me.columnMonedaBaseCompra = New Global.System.Data.DataColumn("MonedaBaseCompra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonedaBaseCompra)
            Me.columnModoCotizacion = New Global.System.Data.DataColumn("ModoCotizacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoCotizacion)
            Me.columnSATObjetoImpuesto = New Global.System.Data.DataColumn("SATObjetoImpuesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATObjetoImpuesto)
            Me.columnSATPesoBrutoKG = New Global.System.Data.DataColumn("SATPesoBrutoKG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATPesoBrutoKG)
            Me.columnSATPesoNetoKG = New Global.System.Data.DataColumn("SATPesoNetoKG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATPesoNetoKG)
            Me.columnETPermSCT = New Global.System.Data.DataColumn("ETPermSCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETPermSCT)
            Me.columnETNumPermisoSCT = New Global.System.Data.DataColumn("ETNumPermisoSCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETNumPermisoSCT)
            Me.columnETConfigVehicular = New Global.System.Data.DataColumn("ETConfigVehicular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETConfigVehicular)
            Me.columnETAseguraRespCivil = New Global.System.Data.DataColumn("ETAseguraRespCivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETAseguraRespCivil)
            Me.columnETPolizaRespCivil = New Global.System.Data.DataColumn("ETPolizaRespCivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETPolizaRespCivil)
            Me.columnETAseguraCarga = New Global.System.Data.DataColumn("ETAseguraCarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETAseguraCarga)
            Me.columnETPolizaCarga = New Global.System.Data.DataColumn("ETPolizaCarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETPolizaCarga)
            Me.columnETPrimaSeguro = New Global.System.Data.DataColumn("ETPrimaSeguro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETPrimaSeguro)
            Me.columnCantidadPPrecioVenta2 = New Global.System.Data.DataColumn("CantidadPPrecioVenta2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta2)
            Me.columnCantidadPPrecioVenta3 = New Global.System.Data.DataColumn("CantidadPPrecioVenta3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta3)
            Me.columnCantidadPPrecioVenta4 = New Global.System.Data.DataColumn("CantidadPPrecioVenta4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta4)
            Me.columnCantidadPPrecioVenta5 = New Global.System.Data.DataColumn("CantidadPPrecioVenta5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta5)
            Me.columnCantidadPPrecioVenta6 = New Global.System.Data.DataColumn("CantidadPPrecioVenta6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta6)
            Me.columnCantidadPPrecioVenta7 = New Global.System.Data.DataColumn("CantidadPPrecioVenta7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta7)
            Me.columnCantidadPPrecioVenta8 = New Global.System.Data.DataColumn("CantidadPPrecioVenta8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta8)
            Me.columnCantidadPPrecioVenta9 = New Global.System.Data.DataColumn("CantidadPPrecioVenta9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta9)
            Me.columnCantidadPPrecioVenta10 = New Global.System.Data.DataColumn("CantidadPPrecioVenta10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPPrecioVenta10)
            Me.columnETRemolqueTipo = New Global.System.Data.DataColumn("ETRemolqueTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETRemolqueTipo)
            Me.columnETRemolquePlacas = New Global.System.Data.DataColumn("ETRemolquePlacas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETRemolquePlacas)
            Me.columnETRemolqueTipo2 = New Global.System.Data.DataColumn("ETRemolqueTipo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETRemolqueTipo2)
            Me.columnETRemolquePlacas2 = New Global.System.Data.DataColumn("ETRemolquePlacas2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETRemolquePlacas2)
            Me.columnCodigosAlternos = New Global.System.Data.DataColumn("CodigosAlternos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigosAlternos)
            Me.columnCosteoPV1 = New Global.System.Data.DataColumn("CosteoPV1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV1)
            Me.columnCosteoPV2 = New Global.System.Data.DataColumn("CosteoPV2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV2)
            Me.columnCosteoPV3 = New Global.System.Data.DataColumn("CosteoPV3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV3)
            Me.columnCosteoPV4 = New Global.System.Data.DataColumn("CosteoPV4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV4)
            Me.columnCosteoPV5 = New Global.System.Data.DataColumn("CosteoPV5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV5)
            Me.columnCosteoPV6 = New Global.System.Data.DataColumn("CosteoPV6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV6)
            Me.columnCosteoPV7 = New Global.System.Data.DataColumn("CosteoPV7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV7)
            Me.columnCosteoPV8 = New Global.System.Data.DataColumn("CosteoPV8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV8)
            Me.columnCosteoPV9 = New Global.System.Data.DataColumn("CosteoPV9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteoPV9)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProducto}, true))
            Me.columnIDProducto.AllowDBNull = false
            Me.columnIDProducto.Unique = true
            Me.columnIDProducto.MaxLength = 50
            Me.columnNombreProducto.MaxLength = 256
            Me.columnPresentacion.MaxLength = 256
            Me.columnIDEmpresa.MaxLength = 50
            Me.columnSubcuenta.MaxLength = 50
            Me.columnNParte.MaxLength = 256
            Me.columnNSerie.MaxLength = 150
            Me.columnModelo.MaxLength = 256
            Me.columnMarca.MaxLength = 256
            Me.columnSKU.MaxLength = 32
            Me.columnPlacas.MaxLength = 16
            Me.columnECO.MaxLength = 64
            Me.columnMotorSerie.MaxLength = 256
            Me.columnAnaquel.MaxLength = 256
            Me.columnAnaquel_Nivel.MaxLength = 256
            Me.columnCategoria1.MaxLength = 128
            Me.columnCategoria2.MaxLength = 128
            Me.columnVBCode.MaxLength = 128
            Me.columnSQLCode.MaxLength = 128
            Me.columnCodigoBarra.MaxLength = 128
            Me.columnCuentaAlmacen.MaxLength = 50
            Me.columnCuentaCosto.MaxLength = 50
            Me.columnCuentaDepreciacion.MaxLength = 50
            Me.columnCuentaIngresos.MaxLength = 50
            Me.columnCuentaDescuento.MaxLength = 50
            Me.columnCampo1.MaxLength = 50
            Me.columnCampo2.MaxLength = 50
            Me.columnCampo3.MaxLength = 50
            Me.columnCampo4.MaxLength = 50
            Me.columnCampo5.MaxLength = 50
            Me.columnCampo6.MaxLength = 50
            Me.columnEquivalente1Presentacion.MaxLength = 50
            Me.columnEquivalente2Presentacion.MaxLength = 50
            Me.columnGrupo.MaxLength = 7
            Me.columnCodigoBarraAuto.ReadOnly = true
            Me.columnSAT_ClaveProducto.MaxLength = 12
            Me.columnSAT_ClaveUnidad.MaxLength = 12
            Me.columnColor.MaxLength = 12
            Me.columnTalla.MaxLength = 80
            Me.columnCodigoBarraAuto2.AutoIncrement = true
            Me.columnCodigoBarraAuto2.AutoIncrementSeed = -1
            Me.columnCodigoBarraAuto2.AutoIncrementStep = -1
            Me.columnCodigoBarraAuto2.AllowDBNull = false
            Me.columnCodigoBarraAuto2.ReadOnly = true
            Me.columnEstadoProducto.MaxLength = 20
            Me.columnMonedaBase.MaxLength = 20
            Me.columnClaseSistema.MaxLength = 20
            Me.columnMonederoDescuentoTiposProducto.MaxLength = 250
            Me.columnMonederoDescuentoIDProductos.MaxLength = 250
            Me.columnNombreAlternativoFactura.MaxLength = 250
            Me.columnMonedaBaseCompra.MaxLength = 20
            Me.columnModoCotizacion.MaxLength = 20
            Me.columnSATObjetoImpuesto.MaxLength = 20
            Me.columnETPermSCT.MaxLength = 20
            Me.columnETNumPermisoSCT.MaxLength = 150
            Me.columnETConfigVehicular.MaxLength = 40
            Me.columnETAseguraRespCivil.MaxLength = 50
            Me.columnETPolizaRespCivil.MaxLength = 50
            Me.columnETAseguraCarga.MaxLength = 50
            Me.columnETPolizaCarga.MaxLength = 50
            Me.columnETRemolqueTipo.MaxLength = 50
            Me.columnETRemolquePlacas.MaxLength = 20
            Me.columnETRemolqueTipo2.MaxLength = 50
            Me.columnETRemolquePlacas2.MaxLength = 20
            Me.columnCodigosAlternos.ReadOnly = true
            Me.columnCodigosAlternos.MaxLength = 1000
        End Sub
        
    End Class
    
End Class
End Namespace
