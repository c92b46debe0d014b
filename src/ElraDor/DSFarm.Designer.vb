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
        Friend Sub InitializeColumns()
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
        End Sub
        
    End Class
    
End Class
End Namespace
