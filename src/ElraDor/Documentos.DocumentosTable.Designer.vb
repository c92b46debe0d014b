Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow2)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRow(ByVal IDProveedor As Integer, ByVal IDCliente As Integer, ByVal NumSuc As Integer, ByVal TipoMovimiento As Integer, ByVal Area As String, ByVal Almacen As String, ByVal Fecha As Date, ByVal Concepto As String, ByVal Estado As Integer, ByVal Categoria1 As String, ByVal Categoria2 As String, ByVal NValor1 As Double, ByVal NValor2 As Double, ByVal Fecha1 As Date, ByVal Fecha2 As Date, ByVal FechaVencimiento As Date, ByVal NombreProveedor As String, ByVal NombreCliente As String, ByVal IDObra As Integer, ByVal IDCatalogo1 As String, ByVal IDCatalogo2 As String, ByVal Concepto2 As String, ByVal IDPersonalizado As String, ByVal Encadenamiento2 As String, ByVal Campo1 As String, ByVal Campo2 As String, ByVal IDMantenimiento As Integer, ByVal ImporteAdicional1 As Double, ByVal ImporteAdicional2 As Double, ByVal FechaAprobado1 As Date, ByVal FechaAprobado2 As Date, ByVal NoContabilizado As Boolean, ByVal UserAprobado1 As String, ByVal UserAprobado2 As String, ByVal CreatedBy As String, ByVal CreatedTime As Date, ByVal Impresiones As Integer, ByVal FechaFirma1 As Date, ByVal Impresiones2 As Integer, ByVal FechaFirma2 As Date, ByVal U_ID As String, ByVal Sello As String, ByVal Cadena As String, ByVal AñoAprobacion As Integer, ByVal NumeroAprobacion As String, ByVal Serie As String, ByVal Folio As Integer, ByVal MetodoPago As String, ByVal FormaPago As String, ByVal FACTURAS As String, ByVal Certificado As String, ByVal SelloSAT As String, ByVal UUIDSAT As String, ByVal FechaTimbrado As Date, ByVal CertificadoSAT As String, ByVal Seleccionado As Boolean, ByVal Resultado As String) As DocumentosRow2
            Dim rowDocumentosRow As DocumentosRow2 = CType(Me.NewRow(),DocumentosRow2)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDProveedor, IDCliente, NumSuc, TipoMovimiento, Area, Almacen, Fecha, Concepto, Estado, Categoria1, Categoria2, NValor1, NValor2, Fecha1, Fecha2, FechaVencimiento, NombreProveedor, NombreCliente, IDObra, IDCatalogo1, IDCatalogo2, Concepto2, IDPersonalizado, Encadenamiento2, Campo1, Campo2, IDMantenimiento, ImporteAdicional1, ImporteAdicional2, FechaAprobado1, FechaAprobado2, NoContabilizado, UserAprobado1, UserAprobado2, CreatedBy, CreatedTime, Impresiones, FechaFirma1, Impresiones2, FechaFirma2, U_ID, Sello, Cadena, AñoAprobacion, NumeroAprobacion, Serie, Folio, MetodoPago, FormaPago, FACTURAS, Certificado, SelloSAT, UUIDSAT, FechaTimbrado, CertificadoSAT, Seleccionado, Resultado}
            rowDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentosRow)
            Return rowDocumentosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDDocumento(ByVal IDDocumento As Integer) As DocumentosRow2
            Return CType(Me.Rows.Find(New Object() {IDDocumento}),DocumentosRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentosDataTable = CType(MyBase.Clone(),DocumentosDataTable)
            cln.InitVars()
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
            Me.columnDateValue1 = MyBase.Columns("DateValue1")
            Me.columnTextValue1 = MyBase.Columns("TextValue1")
            Me.columnIntValue1 = MyBase.Columns("IntValue1")
            Me.columnTextValue2 = MyBase.Columns("TextValue2")
            Me.columnTextValue3 = MyBase.Columns("TextValue3")
            Me.columnDoubleValue1 = MyBase.Columns("DoubleValue1")
            Me.columnDoubleValue2 = MyBase.Columns("DoubleValue2")
            Me.columnDateValue2 = MyBase.Columns("DateValue2")
            Me.columnDateValue3 = MyBase.Columns("DateValue3")
            Me.columnDateValue4 = MyBase.Columns("DateValue4")
            Me.columnTextValue4 = MyBase.Columns("TextValue4")
            Me.columnTextValue5 = MyBase.Columns("TextValue5")
            Me.columnIntValue2 = MyBase.Columns("IntValue2")
            Me.columnTextValue6 = MyBase.Columns("TextValue6")
            Me.columnTextValue7 = MyBase.Columns("TextValue7")
            Me.columnTextValue8 = MyBase.Columns("TextValue8")
            Me.columnTextValue9 = MyBase.Columns("TextValue9")
            Me.columnTextValue10 = MyBase.Columns("TextValue10")
            Me.columnTextValue11 = MyBase.Columns("TextValue11")
            Me.columnTextValue12 = MyBase.Columns("TextValue12")
            Me.columnIntValue3 = MyBase.Columns("IntValue3")
            Me.columnDoubleValue3 = MyBase.Columns("DoubleValue3")
            Me.columnDoubleValue4 = MyBase.Columns("DoubleValue4")
            Me.columnDateValue5 = MyBase.Columns("DateValue5")
            Me.columnDateValue6 = MyBase.Columns("DateValue6")
            Me.columnFlagValue1 = MyBase.Columns("FlagValue1")
            Me.columnTextValue13 = MyBase.Columns("TextValue13")
            Me.columnTextValue14 = MyBase.Columns("TextValue14")
            Me.columnTextValue15 = MyBase.Columns("TextValue15")
            Me.columnDateValue7 = MyBase.Columns("DateValue7")
            Me.columnIntValue4 = MyBase.Columns("IntValue4")
            Me.columnDateValue8 = MyBase.Columns("DateValue8")
            Me.columnIntValue5 = MyBase.Columns("IntValue5")
            Me.columnDateValue9 = MyBase.Columns("DateValue9")
            Me.columnTextValue16 = MyBase.Columns("TextValue16")
            Me.columnTextValue17 = MyBase.Columns("TextValue17")
            Me.columnTextValue18 = MyBase.Columns("TextValue18")
            Me.columnIntValue6 = MyBase.Columns("IntValue6")
            Me.columnTextValue19 = MyBase.Columns("TextValue19")
            Me.columnTextValue20 = MyBase.Columns("TextValue20")
            Me.columnIntValue7 = MyBase.Columns("IntValue7")
            Me.columnTextValue21 = MyBase.Columns("TextValue21")
            Me.columnTextValue22 = MyBase.Columns("TextValue22")
            Me.columnTextValue23 = MyBase.Columns("TextValue23")
            Me.columnTextValue24 = MyBase.Columns("TextValue24")
            Me.columnTextValue25 = MyBase.Columns("TextValue25")
            Me.columnTextValue26 = MyBase.Columns("TextValue26")
            Me.columnDateValue10 = MyBase.Columns("DateValue10")
            Me.columnDocumentText1 = MyBase.Columns("DocumentText1")
            Me.columnDocumentFlag1 = MyBase.Columns("DocumentFlag1")
            Me.columnDocumentText2 = MyBase.Columns("DocumentText2")
        End Sub
        
    End Class
    
End Class
End Namespace
