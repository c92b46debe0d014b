Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow)
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnIDProveedor As Global.System.Data.DataColumn
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnConcepto As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnFechaVencimiento As Global.System.Data.DataColumn
        
        Private columnNombreProveedor As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnIDObra As Global.System.Data.DataColumn
        
        Private columnIDCatalogo1 As Global.System.Data.DataColumn
        
        Private columnIDCatalogo2 As Global.System.Data.DataColumn
        
        Private columnConcepto2 As Global.System.Data.DataColumn
        
        Private columnIDPersonalizado As Global.System.Data.DataColumn
        
        Private columnEncadenamiento2 As Global.System.Data.DataColumn
        
        Private columnCampo1 As Global.System.Data.DataColumn
        
        Private columnCampo2 As Global.System.Data.DataColumn
        
        Private columnIDMantenimiento As Global.System.Data.DataColumn
        
        Private columnImporteAdicional1 As Global.System.Data.DataColumn
        
        Private columnImporteAdicional2 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado1 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado2 As Global.System.Data.DataColumn
        
        Private columnNoContabilizado As Global.System.Data.DataColumn
        
        Private columnUserAprobado1 As Global.System.Data.DataColumn
        
        Private columnUserAprobado2 As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnImpresiones As Global.System.Data.DataColumn
        
        Private columnFechaFirma1 As Global.System.Data.DataColumn
        
        Private columnImpresiones2 As Global.System.Data.DataColumn
        
        Private columnFechaFirma2 As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnSello As Global.System.Data.DataColumn
        
        Private columnCadena As Global.System.Data.DataColumn
        
        Private columnAñoAprobacion As Global.System.Data.DataColumn
        
        Private columnNumeroAprobacion As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnFACTURAS As Global.System.Data.DataColumn
        
        Private columnCertificado As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnUUIDSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnSeleccionado As Global.System.Data.DataColumn
        
        Private columnResultado As Global.System.Data.DataColumn
        
        Private columnFechaAprobado3 As Global.System.Data.DataColumn
        
        Private columnUserAprobado3 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado As Global.System.Data.DataColumn
        
        Private columnUserAprobado As Global.System.Data.DataColumn
        
        Private columnFechaAprobado4 As Global.System.Data.DataColumn
        
        Private columnUserAprobado4 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado5 As Global.System.Data.DataColumn
        
        Private columnUserAprobado5 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado6 As Global.System.Data.DataColumn
        
        Private columnUserAprobado6 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado7 As Global.System.Data.DataColumn
        
        Private columnUserAprobado7 As Global.System.Data.DataColumn
        
        Private columnIDMonedero As Global.System.Data.DataColumn
        
        Private columnFechaAprobado8 As Global.System.Data.DataColumn
        
        Private columnUserAprobado8 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado9 As Global.System.Data.DataColumn
        
        Private columnUserAprobado9 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado10 As Global.System.Data.DataColumn
        
        Private columnUserAprobado10 As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocumentosRow(ByVal parentProveedoresRowByFK_Documentos_Proveedores As ProveedoresRow, ByVal parentClientesRowByFK_Documentos_Clientes As ClientesRow, ByVal parentSucursalesRowByFK_Documentos_Sucursales As SucursalesRow, ByVal parentTiposMovimientoRowByFK_Documentos_TiposMovimiento As TiposMovimientoRow, ByVal parentAreasRowByFK_Documentos_Areas As AreasRow, ByVal parentAlmacenesRowByFK_Documentos_Almacenes As AlmacenesRow, ByVal Fecha As Date, ByVal Concepto As String, ByVal Estado As Integer, ByVal Categoria1 As String, ByVal Categoria2 As String, ByVal NValor1 As Double, ByVal NValor2 As Double, ByVal Fecha1 As Date, ByVal Fecha2 As Date, ByVal FechaVencimiento As Date, ByVal NombreProveedor As String, ByVal NombreCliente As String, ByVal parentObrasRowByFK_Documentos_Obras As ObrasRow, ByVal parentCatalogos1RowByFK_Documentos_Catalogos1 As Catalogos1Row, ByVal parentCatalogos2RowByFK_Documentos_Catalogos2 As Catalogos2Row, ByVal Concepto2 As String, ByVal IDPersonalizado As String, ByVal Encadenamiento2 As String, ByVal Campo1 As String, ByVal Campo2 As String, ByVal IDMantenimiento As Integer, ByVal ImporteAdicional1 As Double, ByVal ImporteAdicional2 As Double, ByVal FechaAprobado1 As Date, ByVal FechaAprobado2 As Date, ByVal NoContabilizado As Boolean, ByVal UserAprobado1 As String, ByVal UserAprobado2 As String, ByVal CreatedBy As String, ByVal CreatedTime As Date, ByVal Impresiones As Integer, ByVal FechaFirma1 As Date, ByVal Impresiones2 As Integer, ByVal FechaFirma2 As Date, ByVal U_ID As String, ByVal Sello As String, ByVal Cadena As String, ByVal AñoAprobacion As Integer, ByVal NumeroAprobacion As String, ByVal Serie As String, ByVal Folio As Integer, ByVal MetodoPago As String, ByVal FormaPago As String, ByVal FACTURAS As String, ByVal Certificado As String, ByVal SelloSAT As String, ByVal UUIDSAT As String, ByVal FechaTimbrado As Date, ByVal CertificadoSAT As String, ByVal Seleccionado As Boolean, ByVal Resultado As String, ByVal FechaAprobado3 As Date, ByVal UserAprobado3 As String, ByVal FechaAprobado As Date, ByVal UserAprobado As String, ByVal FechaAprobado4 As Date, ByVal UserAprobado4 As String, ByVal FechaAprobado5 As Date, ByVal UserAprobado5 As String, ByVal FechaAprobado6 As Date, ByVal UserAprobado6 As String, ByVal FechaAprobado7 As Date, ByVal UserAprobado7 As String, ByVal IDMonedero As Integer, ByVal FechaAprobado8 As Date, ByVal UserAprobado8 As String, ByVal FechaAprobado9 As Date, ByVal UserAprobado9 As String, ByVal FechaAprobado10 As Date, ByVal UserAprobado10 As String, ByVal Importe As Double, ByVal ImporteFacturado As Double, ByVal NombreSucursal As String, ByVal ClaseDoc As String, ByVal EstadoStr As String, ByVal PagoAut_Monto As Double, ByVal PagoAut_CuentaBancaria As String, ByVal PagoAut_CuentaBancariaDestino As String, ByVal PagoAut_BancoDestino As String, ByVal PagoAut_Concepto As String, ByVal PagoAut_Fecha As Date) As DocumentosRow
            Dim rowDocumentosRow As DocumentosRow = CType(Me.NewRow,DocumentosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Fecha, Concepto, Estado, Categoria1, Categoria2, NValor1, NValor2, Fecha1, Fecha2, FechaVencimiento, NombreProveedor, NombreCliente, Nothing, Nothing, Nothing, Concepto2, IDPersonalizado, Encadenamiento2, Campo1, Campo2, IDMantenimiento, ImporteAdicional1, ImporteAdicional2, FechaAprobado1, FechaAprobado2, NoContabilizado, UserAprobado1, UserAprobado2, CreatedBy, CreatedTime, Impresiones, FechaFirma1, Impresiones2, FechaFirma2, U_ID, Sello, Cadena, AñoAprobacion, NumeroAprobacion, Serie, Folio, MetodoPago, FormaPago, FACTURAS, Certificado, SelloSAT, UUIDSAT, FechaTimbrado, CertificadoSAT, Seleccionado, Resultado, FechaAprobado3, UserAprobado3, FechaAprobado, UserAprobado, FechaAprobado4, UserAprobado4, FechaAprobado5, UserAprobado5, FechaAprobado6, UserAprobado6, FechaAprobado7, UserAprobado7, IDMonedero, FechaAprobado8, UserAprobado8, FechaAprobado9, UserAprobado9, FechaAprobado10, UserAprobado10, Importe, ImporteFacturado, Nothing, NombreSucursal, ClaseDoc, EstadoStr, PagoAut_Monto, PagoAut_CuentaBancaria, PagoAut_CuentaBancariaDestino, PagoAut_BancoDestino, PagoAut_Concepto, PagoAut_Fecha}
            If (Not (parentProveedoresRowByFK_Documentos_Proveedores) Is Nothing) Then
                columnValuesArray(1) = parentProveedoresRowByFK_Documentos_Proveedores(0)
            End If
            If (Not (parentClientesRowByFK_Documentos_Clientes) Is Nothing) Then
                columnValuesArray(2) = parentClientesRowByFK_Documentos_Clientes(0)
            End If
            If (Not (parentSucursalesRowByFK_Documentos_Sucursales) Is Nothing) Then
                columnValuesArray(3) = parentSucursalesRowByFK_Documentos_Sucursales(0)
            End If
            If (Not (parentTiposMovimientoRowByFK_Documentos_TiposMovimiento) Is Nothing) Then
                columnValuesArray(4) = parentTiposMovimientoRowByFK_Documentos_TiposMovimiento(0)
            End If
            If (Not (parentAreasRowByFK_Documentos_Areas) Is Nothing) Then
                columnValuesArray(5) = parentAreasRowByFK_Documentos_Areas(0)
            End If
            If (Not (parentAlmacenesRowByFK_Documentos_Almacenes) Is Nothing) Then
                columnValuesArray(6) = parentAlmacenesRowByFK_Documentos_Almacenes(0)
            End If
            If (Not (parentObrasRowByFK_Documentos_Obras) Is Nothing) Then
                columnValuesArray(19) = parentObrasRowByFK_Documentos_Obras(0)
            End If
            If (Not (parentCatalogos1RowByFK_Documentos_Catalogos1) Is Nothing) Then
                columnValuesArray(20) = parentCatalogos1RowByFK_Documentos_Catalogos1(0)
            End If
            If (Not (parentCatalogos2RowByFK_Documentos_Catalogos2) Is Nothing) Then
                columnValuesArray(21) = parentCatalogos2RowByFK_Documentos_Catalogos2(0)
            End If
            rowDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentosRow)
            Return rowDocumentosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDDocumento(ByVal IDDocumento As Integer) As DocumentosRow
            Return CType(Me.Rows.Find(New Object() {IDDocumento}),DocumentosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentosDataTable = CType(MyBase.Clone,DocumentosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnIDProveedor = MyBase.Columns("IDProveedor")
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnCategoria1 = MyBase.Columns("Categoria1")
            Me.columnCategoria2 = MyBase.Columns("Categoria2")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnFecha1 = MyBase.Columns("Fecha1")
            Me.columnFecha2 = MyBase.Columns("Fecha2")
            Me.columnFechaVencimiento = MyBase.Columns("FechaVencimiento")
            Me.columnNombreProveedor = MyBase.Columns("NombreProveedor")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnIDObra = MyBase.Columns("IDObra")
            Me.columnIDCatalogo1 = MyBase.Columns("IDCatalogo1")
            Me.columnIDCatalogo2 = MyBase.Columns("IDCatalogo2")
            Me.columnConcepto2 = MyBase.Columns("Concepto2")
            Me.columnIDPersonalizado = MyBase.Columns("IDPersonalizado")
            Me.columnEncadenamiento2 = MyBase.Columns("Encadenamiento2")
            Me.columnCampo1 = MyBase.Columns("Campo1")
            Me.columnCampo2 = MyBase.Columns("Campo2")
            Me.columnIDMantenimiento = MyBase.Columns("IDMantenimiento")
            Me.columnImporteAdicional1 = MyBase.Columns("ImporteAdicional1")
            Me.columnImporteAdicional2 = MyBase.Columns("ImporteAdicional2")
            Me.columnFechaAprobado1 = MyBase.Columns("FechaAprobado1")
            Me.columnFechaAprobado2 = MyBase.Columns("FechaAprobado2")
            Me.columnNoContabilizado = MyBase.Columns("NoContabilizado")
            Me.columnUserAprobado1 = MyBase.Columns("UserAprobado1")
            Me.columnUserAprobado2 = MyBase.Columns("UserAprobado2")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnImpresiones = MyBase.Columns("Impresiones")
            Me.columnFechaFirma1 = MyBase.Columns("FechaFirma1")
            Me.columnImpresiones2 = MyBase.Columns("Impresiones2")
            Me.columnFechaFirma2 = MyBase.Columns("FechaFirma2")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnSello = MyBase.Columns("Sello")
            Me.columnCadena = MyBase.Columns("Cadena")
            Me.columnAñoAprobacion = MyBase.Columns("AñoAprobacion")
            Me.columnNumeroAprobacion = MyBase.Columns("NumeroAprobacion")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnFACTURAS = MyBase.Columns("FACTURAS")
            Me.columnCertificado = MyBase.Columns("Certificado")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnUUIDSAT = MyBase.Columns("UUIDSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnCertificadoSAT = MyBase.Columns("CertificadoSAT")
            Me.columnSeleccionado = MyBase.Columns("Seleccionado")
            Me.columnResultado = MyBase.Columns("Resultado")
            Me.columnFechaAprobado3 = MyBase.Columns("FechaAprobado3")
            Me.columnUserAprobado3 = MyBase.Columns("UserAprobado3")
            Me.columnFechaAprobado = MyBase.Columns("FechaAprobado")
            Me.columnUserAprobado = MyBase.Columns("UserAprobado")
            Me.columnFechaAprobado4 = MyBase.Columns("FechaAprobado4")
            Me.columnUserAprobado4 = MyBase.Columns("UserAprobado4")
            Me.columnFechaAprobado5 = MyBase.Columns("FechaAprobado5")
            Me.columnUserAprobado5 = MyBase.Columns("UserAprobado5")
            Me.columnFechaAprobado6 = MyBase.Columns("FechaAprobado6")
            Me.columnUserAprobado6 = MyBase.Columns("UserAprobado6")
            Me.columnFechaAprobado7 = MyBase.Columns("FechaAprobado7")
            Me.columnUserAprobado7 = MyBase.Columns("UserAprobado7")
            Me.columnIDMonedero = MyBase.Columns("IDMonedero")
            Me.columnFechaAprobado8 = MyBase.Columns("FechaAprobado8")
            Me.columnUserAprobado8 = MyBase.Columns("UserAprobado8")
            Me.columnFechaAprobado9 = MyBase.Columns("FechaAprobado9")
            Me.columnUserAprobado9 = MyBase.Columns("UserAprobado9")
            Me.columnFechaAprobado10 = MyBase.Columns("FechaAprobado10")
            Me.columnUserAprobado10 = MyBase.Columns("UserAprobado10")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnImporteFacturado = MyBase.Columns("ImporteFacturado")
            Me.columnSerieFolio = MyBase.Columns("SerieFolio")
            Me.columnNombreSucursal = MyBase.Columns("NombreSucursal")
            Me.columnClaseDoc = MyBase.Columns("ClaseDoc")
            Me.columnEstadoStr = MyBase.Columns("EstadoStr")
            Me.columnPagoAut_Monto = MyBase.Columns("PagoAut_Monto")
            Me.columnPagoAut_CuentaBancaria = MyBase.Columns("PagoAut_CuentaBancaria")
            Me.columnPagoAut_CuentaBancariaDestino = MyBase.Columns("PagoAut_CuentaBancariaDestino")
            Me.columnPagoAut_BancoDestino = MyBase.Columns("PagoAut_BancoDestino")
            Me.columnPagoAut_Concepto = MyBase.Columns("PagoAut_Concepto")
            Me.columnPagoAut_Fecha = MyBase.Columns("PagoAut_Fecha")
        End Sub
        
    End Class
    
End Class
End Namespace
