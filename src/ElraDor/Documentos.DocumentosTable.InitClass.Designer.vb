Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnIDProveedor = New Global.System.Data.DataColumn("IDProveedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProveedor)
            Me.columnIDCliente = New Global.System.Data.DataColumn("IDCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnNumSuc = New Global.System.Data.DataColumn("NumSuc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnCategoria2 = New Global.System.Data.DataColumn("Categoria2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria2)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnFecha1 = New Global.System.Data.DataColumn("Fecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn("Fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha2)
            Me.columnFechaVencimiento = New Global.System.Data.DataColumn("FechaVencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVencimiento)
            Me.columnNombreProveedor = New Global.System.Data.DataColumn("NombreProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreProveedor)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnIDObra = New Global.System.Data.DataColumn("IDObra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDObra)
            Me.columnIDCatalogo1 = New Global.System.Data.DataColumn("IDCatalogo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCatalogo1)
            Me.columnIDCatalogo2 = New Global.System.Data.DataColumn("IDCatalogo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCatalogo2)
            Me.columnConcepto2 = New Global.System.Data.DataColumn("Concepto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto2)
            Me.columnIDPersonalizado = New Global.System.Data.DataColumn("IDPersonalizado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPersonalizado)
            Me.columnEncadenamiento2 = New Global.System.Data.DataColumn("Encadenamiento2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncadenamiento2)
            Me.columnCampo1 = New Global.System.Data.DataColumn("Campo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo1)
            Me.columnCampo2 = New Global.System.Data.DataColumn("Campo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo2)
            Me.columnIDMantenimiento = New Global.System.Data.DataColumn("IDMantenimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMantenimiento)
            Me.columnImporteAdicional1 = New Global.System.Data.DataColumn("ImporteAdicional1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteAdicional1)
            Me.columnImporteAdicional2 = New Global.System.Data.DataColumn("ImporteAdicional2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteAdicional2)
            Me.columnFechaAprobado1 = New Global.System.Data.DataColumn("FechaAprobado1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAprobado1)
            Me.columnFechaAprobado2 = New Global.System.Data.DataColumn("FechaAprobado2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAprobado2)
            Me.columnNoContabilizado = New Global.System.Data.DataColumn("NoContabilizado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoContabilizado)
            Me.columnUserAprobado1 = New Global.System.Data.DataColumn("UserAprobado1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserAprobado1)
            Me.columnUserAprobado2 = New Global.System.Data.DataColumn("UserAprobado2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserAprobado2)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnImpresiones = New Global.System.Data.DataColumn("Impresiones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresiones)
            Me.columnFechaFirma1 = New Global.System.Data.DataColumn("FechaFirma1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFirma1)
            Me.columnImpresiones2 = New Global.System.Data.DataColumn("Impresiones2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresiones2)
            Me.columnFechaFirma2 = New Global.System.Data.DataColumn("FechaFirma2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFirma2)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnSello = New Global.System.Data.DataColumn("Sello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSello)
            Me.columnCadena = New Global.System.Data.DataColumn("Cadena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena)
            Me.columnAñoAprobacion = New Global.System.Data.DataColumn("AñoAprobacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAñoAprobacion)
            Me.columnNumeroAprobacion = New Global.System.Data.DataColumn("NumeroAprobacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroAprobacion)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPago)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnFACTURAS = New Global.System.Data.DataColumn("FACTURAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTURAS)
            Me.columnCertificado = New Global.System.Data.DataColumn("Certificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificado)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnUUIDSAT = New Global.System.Data.DataColumn("UUIDSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUIDSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCertificadoSAT = New Global.System.Data.DataColumn("CertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificadoSAT)
            Me.columnSeleccionado = New Global.System.Data.DataColumn("Seleccionado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionado)
            Me.columnResultado = New Global.System.Data.DataColumn("Resultado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDocumento}, true))
            Me.columnIDDocumento.AllowDBNull = false
            Me.columnIDDocumento.Unique = true
            Me.columnIDProveedor.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnIDProveedor.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDProveedor.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnIDCliente.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnIDCliente.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDCliente.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnNumSuc.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnNumSuc.ExtendedProperties.Add("IsPk", "false")
            Me.columnNumSuc.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnTipoMovimiento.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnTipoMovimiento.ExtendedProperties.Add("IsPk", "false")
            Me.columnTipoMovimiento.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnArea.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnArea.ExtendedProperties.Add("IsPk", "false")
            Me.columnArea.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnAlmacen.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnAlmacen.ExtendedProperties.Add("IsPk", "false")
            Me.columnAlmacen.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnConcepto.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnConcepto.ExtendedProperties.Add("IsPk", "false")
            Me.columnConcepto.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCategoria1.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCategoria1.ExtendedProperties.Add("IsPk", "false")
            Me.columnCategoria1.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCategoria2.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCategoria2.ExtendedProperties.Add("IsPk", "false")
            Me.columnCategoria2.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnIDObra.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnIDObra.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDObra.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnIDCatalogo1.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnIDCatalogo1.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDCatalogo1.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnIDCatalogo2.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnIDCatalogo2.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDCatalogo2.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnConcepto2.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnConcepto2.ExtendedProperties.Add("IsPk", "false")
            Me.columnConcepto2.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnIDPersonalizado.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnIDPersonalizado.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDPersonalizado.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnEncadenamiento2.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnEncadenamiento2.ExtendedProperties.Add("IsPk", "false")
            Me.columnEncadenamiento2.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCampo1.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCampo1.ExtendedProperties.Add("IsPk", "false")
            Me.columnCampo1.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCampo2.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCampo2.ExtendedProperties.Add("IsPk", "false")
            Me.columnCampo2.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnIDMantenimiento.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnIDMantenimiento.ExtendedProperties.Add("IsPk", "false")
            Me.columnIDMantenimiento.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnImporteAdicional1.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnImporteAdicional1.ExtendedProperties.Add("IsPk", "false")
            Me.columnImporteAdicional1.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnImporteAdicional2.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnImporteAdicional2.ExtendedProperties.Add("IsPk", "false")
            Me.columnImporteAdicional2.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnUserAprobado1.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnUserAprobado1.ExtendedProperties.Add("IsPk", "false")
            Me.columnUserAprobado1.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnUserAprobado2.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnUserAprobado2.ExtendedProperties.Add("IsPk", "false")
            Me.columnUserAprobado2.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCreatedBy.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCreatedBy.ExtendedProperties.Add("IsPk", "false")
            Me.columnCreatedBy.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnU_ID.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnU_ID.ExtendedProperties.Add("IsPk", "false")
            Me.columnU_ID.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnSello.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnSello.ExtendedProperties.Add("IsPk", "false")
            Me.columnSello.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCadena.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCadena.ExtendedProperties.Add("IsPk", "false")
            Me.columnCadena.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnAñoAprobacion.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnAñoAprobacion.ExtendedProperties.Add("IsPk", "false")
            Me.columnAñoAprobacion.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnNumeroAprobacion.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnNumeroAprobacion.ExtendedProperties.Add("IsPk", "false")
            Me.columnNumeroAprobacion.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnSerie.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnSerie.ExtendedProperties.Add("IsPk", "false")
            Me.columnSerie.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnFolio.ExtendedProperties.Add("GetValueVFP", "-999999999")
            Me.columnFolio.ExtendedProperties.Add("IsPk", "false")
            Me.columnFolio.ExtendedProperties.Add("SetValueVFP", "-999999999")
            Me.columnMetodoPago.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnMetodoPago.ExtendedProperties.Add("IsPk", "false")
            Me.columnMetodoPago.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnFormaPago.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnFormaPago.ExtendedProperties.Add("IsPk", "false")
            Me.columnFormaPago.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnFACTURAS.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnFACTURAS.ExtendedProperties.Add("IsPk", "false")
            Me.columnFACTURAS.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCertificado.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCertificado.ExtendedProperties.Add("IsPk", "false")
            Me.columnCertificado.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnSelloSAT.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnSelloSAT.ExtendedProperties.Add("IsPk", "false")
            Me.columnSelloSAT.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnUUIDSAT.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnUUIDSAT.ExtendedProperties.Add("IsPk", "false")
            Me.columnUUIDSAT.ExtendedProperties.Add("SetValueVFP", "")
            Me.columnCertificadoSAT.ExtendedProperties.Add("GetValueVFP", "")
            Me.columnCertificadoSAT.ExtendedProperties.Add("IsPk", "false")
            Me.columnCertificadoSAT.ExtendedProperties.Add("SetValueVFP", "")
            Me.ExtendedProperties.Add("CfgUpdTableName", "Documentos")
            Me.ExtendedProperties.Add("FoxPro_PkField", "IDDocumento")
            Me.columnDateValue1 = New Global.System.Data.DataColumn("DateValue1", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue1)
            Me.columnTextValue1 = New Global.System.Data.DataColumn("TextValue1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue1)
            Me.columnIntValue1 = New Global.System.Data.DataColumn("IntValue1", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue1)
            Me.columnTextValue2 = New Global.System.Data.DataColumn("TextValue2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue2)
            Me.columnTextValue3 = New Global.System.Data.DataColumn("TextValue3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue3)
            Me.columnDoubleValue1 = New Global.System.Data.DataColumn("DoubleValue1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue1)
            Me.columnDoubleValue2 = New Global.System.Data.DataColumn("DoubleValue2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue2)
            Me.columnDateValue2 = New Global.System.Data.DataColumn("DateValue2", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue2)
            Me.columnDateValue3 = New Global.System.Data.DataColumn("DateValue3", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue3)
            Me.columnDateValue4 = New Global.System.Data.DataColumn("DateValue4", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue4)
            Me.columnTextValue4 = New Global.System.Data.DataColumn("TextValue4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue4)
            Me.columnTextValue5 = New Global.System.Data.DataColumn("TextValue5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue5)
            Me.columnIntValue2 = New Global.System.Data.DataColumn("IntValue2", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue2)
            Me.columnTextValue6 = New Global.System.Data.DataColumn("TextValue6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue6)
            Me.columnTextValue7 = New Global.System.Data.DataColumn("TextValue7", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue7)
            Me.columnTextValue8 = New Global.System.Data.DataColumn("TextValue8", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue8)
            Me.columnTextValue9 = New Global.System.Data.DataColumn("TextValue9", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue9)
            Me.columnTextValue10 = New Global.System.Data.DataColumn("TextValue10", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue10)
            Me.columnTextValue11 = New Global.System.Data.DataColumn("TextValue11", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue11)
            Me.columnTextValue12 = New Global.System.Data.DataColumn("TextValue12", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue12)
            Me.columnIntValue3 = New Global.System.Data.DataColumn("IntValue3", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue3)
            Me.columnDoubleValue3 = New Global.System.Data.DataColumn("DoubleValue3", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue3)
            Me.columnDoubleValue4 = New Global.System.Data.DataColumn("DoubleValue4", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue4)
            Me.columnDateValue5 = New Global.System.Data.DataColumn("DateValue5", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue5)
            Me.columnDateValue6 = New Global.System.Data.DataColumn("DateValue6", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue6)
            Me.columnFlagValue1 = New Global.System.Data.DataColumn("FlagValue1", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagValue1)
            Me.columnTextValue13 = New Global.System.Data.DataColumn("TextValue13", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue13)
            Me.columnTextValue14 = New Global.System.Data.DataColumn("TextValue14", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue14)
            Me.columnTextValue15 = New Global.System.Data.DataColumn("TextValue15", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue15)
            Me.columnDateValue7 = New Global.System.Data.DataColumn("DateValue7", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue7)
            Me.columnIntValue4 = New Global.System.Data.DataColumn("IntValue4", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue4)
            Me.columnDateValue8 = New Global.System.Data.DataColumn("DateValue8", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue8)
            Me.columnIntValue5 = New Global.System.Data.DataColumn("IntValue5", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue5)
            Me.columnDateValue9 = New Global.System.Data.DataColumn("DateValue9", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue9)
            Me.columnTextValue16 = New Global.System.Data.DataColumn("TextValue16", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue16)
            Me.columnTextValue17 = New Global.System.Data.DataColumn("TextValue17", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue17)
            Me.columnTextValue18 = New Global.System.Data.DataColumn("TextValue18", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue18)
            Me.columnIntValue6 = New Global.System.Data.DataColumn("IntValue6", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue6)
            Me.columnTextValue19 = New Global.System.Data.DataColumn("TextValue19", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue19)
            Me.columnTextValue20 = New Global.System.Data.DataColumn("TextValue20", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue20)
            Me.columnIntValue7 = New Global.System.Data.DataColumn("IntValue7", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue7)
            Me.columnTextValue21 = New Global.System.Data.DataColumn("TextValue21", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue21)
            Me.columnTextValue22 = New Global.System.Data.DataColumn("TextValue22", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue22)
            Me.columnTextValue23 = New Global.System.Data.DataColumn("TextValue23", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue23)
            Me.columnTextValue24 = New Global.System.Data.DataColumn("TextValue24", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue24)
            Me.columnTextValue25 = New Global.System.Data.DataColumn("TextValue25", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue25)
            Me.columnTextValue26 = New Global.System.Data.DataColumn("TextValue26", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextValue26)
            Me.columnDateValue10 = New Global.System.Data.DataColumn("DateValue10", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue10)
            Me.columnDocumentText1 = New Global.System.Data.DataColumn("DocumentText1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText1)
            Me.columnDocumentFlag1 = New Global.System.Data.DataColumn("DocumentFlag1", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentFlag1)
            Me.columnDocumentText2 = New Global.System.Data.DataColumn("DocumentText2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocumentosRow() As DocumentosRow2
            Return CType(Me.NewRow,DocumentosRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentosRow2(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentosRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocumentosRowChanged(Me, New DocumentosRowChangeEvent(CType(e.Row,DocumentosRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocumentosRowChanging(Me, New DocumentosRowChangeEvent(CType(e.Row,DocumentosRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocumentosRowDeleted(Me, New DocumentosRowChangeEvent(CType(e.Row,DocumentosRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocumentosRowDeleting(Me, New DocumentosRowChangeEvent(CType(e.Row,DocumentosRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As DocumentosRow2)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Documentos = New Documentos()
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
            attribute2.FixedValue = "DocumentosDataTable"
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
    Partial Public Class DocumentosDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosDetalleRow2)
        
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
        Public Sub New()
            MyBase.New
            Me.TableName = "DocumentosDetalle"
            Me.BeginInit
            Me.InitializeColumns
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowChanging As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowChanged As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowDeleting As DocumentosDetalleRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosDetalleRowDeleted As DocumentosDetalleRowChangeEventHandler2
        
    End Class
    
End Class
End Namespace
