Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class ReciboElectronicoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897824), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnIDProveedor = New Global.System.Data.DataColumn("IDProveedor", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897828), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDProveedor)
            Me.columnIDCliente = New Global.System.Data.DataColumn("IDCliente", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897832), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnNumSuc = New Global.System.Data.DataColumn("Num. Suc.", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897836), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897840), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897844), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnArea)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897848), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897852), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897856), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897860), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897864), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnCategoria2 = New Global.System.Data.DataColumn("Categoria2", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897868), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCategoria2)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897872), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897876), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnFecha1 = New Global.System.Data.DataColumn("Fecha1", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897880), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn("Fecha2", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897884), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFecha2)
            Me.columnFechaVencimiento = New Global.System.Data.DataColumn("FechaVencimiento", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897888), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaVencimiento)
            Me.columnIDObra = New Global.System.Data.DataColumn("IDObra", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897892), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDObra)
            Me.columnIDCatalogo1 = New Global.System.Data.DataColumn("IDCatalogo1", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897896), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDCatalogo1)
            Me.columnIDCatalogo2 = New Global.System.Data.DataColumn("IDCatalogo2", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897900), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDCatalogo2)
            Me.columnConcepto2 = New Global.System.Data.DataColumn("Concepto2", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897904), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnConcepto2)
            Me.columnIDPersonalizado = New Global.System.Data.DataColumn("IDPersonalizado", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897908), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDPersonalizado)
            Me.columnEncadenamiento2 = New Global.System.Data.DataColumn("Encadenamiento2", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897912), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnEncadenamiento2)
            Me.columnCampo1 = New Global.System.Data.DataColumn("Campo1", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897916), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCampo1)
            Me.columnCampo2 = New Global.System.Data.DataColumn("Campo2", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897920), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCampo2)
            Me.columnIDMantenimiento = New Global.System.Data.DataColumn("IDMantenimiento", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897924), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDMantenimiento)
            Me.columnImporteAdicional1 = New Global.System.Data.DataColumn("ImporteAdicional1", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897928), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnImporteAdicional1)
            Me.columnImporteAdicional2 = New Global.System.Data.DataColumn("ImporteAdicional2", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897932), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnImporteAdicional2)
            Me.columnFechaAprobado1 = New Global.System.Data.DataColumn("FechaAprobado1", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897936), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado1)
            Me.columnFechaAprobado2 = New Global.System.Data.DataColumn("FechaAprobado2", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897940), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado2)
            Me.columnNoContabilizado = New Global.System.Data.DataColumn("NoContabilizado", GetType(Boolean), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897944), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnNoContabilizado)
            Me.columnUserAprobado1 = New Global.System.Data.DataColumn("UserAprobado1", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897948), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado1)
            Me.columnUserAprobado2 = New Global.System.Data.DataColumn("UserAprobado2", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897952), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado2)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897956), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897960), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnImpresiones = New Global.System.Data.DataColumn("Impresiones", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897964), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnImpresiones)
            Me.columnFechaFirma1 = New Global.System.Data.DataColumn("FechaFirma1", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897968), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaFirma1)
            Me.columnImpresiones2 = New Global.System.Data.DataColumn("Impresiones2", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897972), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnImpresiones2)
            Me.columnFechaFirma2 = New Global.System.Data.DataColumn("FechaFirma2", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897976), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaFirma2)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897980), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnSello = New Global.System.Data.DataColumn("Sello", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897984), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnSello)
            Me.columnCadena = New Global.System.Data.DataColumn("Cadena", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897988), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCadena)
            Me.columnAñoAprobacion = New Global.System.Data.DataColumn("AñoAprobacion", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897992), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnAñoAprobacion)
            Me.columnNumeroAprobacion = New Global.System.Data.DataColumn("NumeroAprobacion", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1897996), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnNumeroAprobacion)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898000), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898004), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898008), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnMetodoPago)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898012), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnCertificado = New Global.System.Data.DataColumn("Certificado", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898016), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCertificado)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898020), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnUUIDSAT = New Global.System.Data.DataColumn("UUIDSAT", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898024), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUUIDSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898028), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCertificadoSAT = New Global.System.Data.DataColumn("CertificadoSAT", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898032), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnCertificadoSAT)
            Me.columnFechaAprobado3 = New Global.System.Data.DataColumn("FechaAprobado3", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898036), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado3)
            Me.columnUserAprobado3 = New Global.System.Data.DataColumn("UserAprobado3", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898040), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado3)
            Me.columnFechaAprobado = New Global.System.Data.DataColumn("FechaAprobado", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898044), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado)
            Me.columnUserAprobado = New Global.System.Data.DataColumn("UserAprobado", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898048), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado)
            Me.columnFechaAprobado4 = New Global.System.Data.DataColumn("FechaAprobado4", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898052), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado4)
            Me.columnUserAprobado4 = New Global.System.Data.DataColumn("UserAprobado4", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898056), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado4)
            Me.columnFechaAprobado5 = New Global.System.Data.DataColumn("FechaAprobado5", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898060), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado5)
            Me.columnUserAprobado5 = New Global.System.Data.DataColumn("UserAprobado5", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898064), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado5)
            Me.columnFechaAprobado6 = New Global.System.Data.DataColumn("FechaAprobado6", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898068), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado6)
            Me.columnUserAprobado6 = New Global.System.Data.DataColumn("UserAprobado6", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898072), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado6)
            Me.columnFechaAprobado7 = New Global.System.Data.DataColumn("FechaAprobado7", GetType(Date), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898076), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnFechaAprobado7)
            Me.columnUserAprobado7 = New Global.System.Data.DataColumn("UserAprobado7", GetType(String), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898080), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnUserAprobado7)
            Me.columnIDCheque = New Global.System.Data.DataColumn("IDCheque", GetType(Integer), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898084), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnIDCheque)
            Me.columnAdeudado = New Global.System.Data.DataColumn("Adeudado", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898088), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnAdeudado)
            Me.columnPagado = New Global.System.Data.DataColumn("Pagado", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898092), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnPagado)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, CType(Global.Singletons.PrimaryResource.GetConstant(1898096), Global.System.Data.MappingType))
            MyBase.Columns.Add(Me.columnSaldo)
            Dim keyColumns As Global.System.Data.DataColumn() = New Global.System.Data.DataColumn(Global.Singletons.PrimaryResource.GetConstant(1898100) - 1) {}
            keyColumns(Global.Singletons.PrimaryResource.GetConstant(1898104)) = Me.columnIDDocumento
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", keyColumns, Global.Singletons.PrimaryResource.GetConstant(1898108) <> 0))
            Me.columnIDDocumento.AutoIncrement = Global.Singletons.PrimaryResource.GetConstant(1898112) <> 0
            Me.columnIDDocumento.AutoIncrementSeed = Global.Singletons.PrimaryResource.GetConstant(1898116)
            Me.columnIDDocumento.AutoIncrementStep = Global.Singletons.PrimaryResource.GetConstant(1898120)
            Me.columnIDDocumento.AllowDBNull = Global.Singletons.PrimaryResource.GetConstant(1898124) <> 0
            Me.columnIDDocumento.ReadOnly = Global.Singletons.PrimaryResource.GetConstant(1898128) <> 0
            Me.columnIDDocumento.Unique = Global.Singletons.PrimaryResource.GetConstant(1898132) <> 0
            Me.columnArea.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898136)
            Me.columnAlmacen.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898140)
            Me.columnConcepto.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898144)
            Me.columnCategoria1.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898148)
            Me.columnCategoria2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898152)
            Me.columnIDCatalogo1.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898156)
            Me.columnIDCatalogo2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898160)
            Me.columnConcepto2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898164)
            Me.columnIDPersonalizado.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898168)
            Me.columnEncadenamiento2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898172)
            Me.columnCampo1.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898176)
            Me.columnCampo2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898180)
            Me.columnUserAprobado1.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898184)
            Me.columnUserAprobado2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898188)
            Me.columnCreatedBy.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898192)
            Me.columnU_ID.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898196)
            Me.columnSello.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898200)
            Me.columnCadena.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898204)
            Me.columnNumeroAprobacion.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898208)
            Me.columnSerie.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898212)
            Me.columnMetodoPago.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898216)
            Me.columnFormaPago.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898220)
            Me.columnCertificado.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898224)
            Me.columnSelloSAT.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898228)
            Me.columnUUIDSAT.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898232)
            Me.columnCertificadoSAT.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898236)
            Me.columnUserAprobado3.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898240)
            Me.columnUserAprobado.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898244)
            Me.columnUserAprobado4.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898248)
            Me.columnUserAprobado5.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898252)
            Me.columnUserAprobado6.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898256)
            Me.columnUserAprobado7.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1898260)
            Me.columnSaldo.ReadOnly = Global.Singletons.PrimaryResource.GetConstant(1898264) <> 0
            Me.columnORDEN = New Global.System.Data.DataColumn("ORDEN", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDEN)
            Me.columnCAJA = New Global.System.Data.DataColumn("CAJA", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAJA)
            Me.columnBODREG = New Global.System.Data.DataColumn("BODREG", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBODREG)
            Me.columnSUCURSAL = New Global.System.Data.DataColumn("SUCURSAL", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUCURSAL)
            Me.columnINSTITUCION = New Global.System.Data.DataColumn("INSTITUCION", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSTITUCION)
            Me.columnDOC_CORREL = New Global.System.Data.DataColumn("DOC_CORREL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CORREL)
            Me.columnPAQUETE = New Global.System.Data.DataColumn("PAQUETE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAQUETE)
            Me.columnDocumentDate1 = New Global.System.Data.DataColumn("DocumentDate1", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate1)
            Me.columnDocumentText3 = New Global.System.Data.DataColumn("DocumentText3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText3)
            Me.columnDocumentInt5 = New Global.System.Data.DataColumn("DocumentInt5", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentInt5)
            Me.columnDocumentText4 = New Global.System.Data.DataColumn("DocumentText4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText4)
            Me.columnDocumentText5 = New Global.System.Data.DataColumn("DocumentText5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText5)
            Me.columnDocumentAmount1 = New Global.System.Data.DataColumn("DocumentAmount1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentAmount1)
            Me.columnDocumentAmount2 = New Global.System.Data.DataColumn("DocumentAmount2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentAmount2)
            Me.columnDocumentDate2 = New Global.System.Data.DataColumn("DocumentDate2", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate2)
            Me.columnDocumentDate3 = New Global.System.Data.DataColumn("DocumentDate3", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate3)
            Me.columnDocumentDate4 = New Global.System.Data.DataColumn("DocumentDate4", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate4)
            Me.columnDocumentInt6 = New Global.System.Data.DataColumn("DocumentInt6", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentInt6)
            Me.columnDocumentText6 = New Global.System.Data.DataColumn("DocumentText6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText6)
            Me.columnDocumentText7 = New Global.System.Data.DataColumn("DocumentText7", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText7)
            Me.columnDocumentText8 = New Global.System.Data.DataColumn("DocumentText8", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText8)
            Me.columnDocumentText9 = New Global.System.Data.DataColumn("DocumentText9", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText9)
            Me.columnDocumentText10 = New Global.System.Data.DataColumn("DocumentText10", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText10)
            Me.columnDocumentText11 = New Global.System.Data.DataColumn("DocumentText11", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentText11)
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
        Private Sub ApplyExtendedProperty()
            Global.Singletons.TableSetup.RemoveExtendedProperty(Global.Singletons.ExtendedPropertyAccessor.GetExtendedProperties(Me), Global.Singletons.SecondaryResource.GetString2(1428408))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocumentosRowChangedEvent) Is Nothing) Then
                RaiseEvent DocumentosRowChanged(Me, New DocumentosRowChangeEvent3(CType(e.Row,DocumentosRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocumentosRowChangingEvent) Is Nothing) Then
                RaiseEvent DocumentosRowChanging(Me, New DocumentosRowChangeEvent3(CType(e.Row,DocumentosRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RowDeletedEvent) Is Nothing) Then
                RaiseEvent RowDeleted(Me, New DocumentosRowChangeEvent3(CType(e.Row,DocumentosRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RowDeletingEvent) Is Nothing) Then
                RaiseEvent RowDeleting(Me, New DocumentosRowChangeEvent3(CType(e.Row,DocumentosRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDocumentosRow(ByVal row As DocumentosRow2)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
