Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow)
        
        Private columnImporteFacturado As Global.System.Data.DataColumn
        
        Private columnSerieFolio As Global.System.Data.DataColumn
        
        Private columnNombreSucursal As Global.System.Data.DataColumn
        
        Private columnClaseDoc As Global.System.Data.DataColumn
        
        Private columnEstadoStr As Global.System.Data.DataColumn
        
        Private columnPagoAut_Monto As Global.System.Data.DataColumn
        
        Private columnPagoAut_CuentaBancaria As Global.System.Data.DataColumn
        
        Private columnPagoAut_CuentaBancariaDestino As Global.System.Data.DataColumn
        
        Private columnPagoAut_BancoDestino As Global.System.Data.DataColumn
        
        Private columnPagoAut_Concepto As Global.System.Data.DataColumn
        
        Private columnPagoAut_Fecha As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImporteFacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteFacturado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SerieFolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreSucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreSucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClaseDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaseDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EstadoStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PagoAut_MontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoAut_Monto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PagoAut_CuentaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoAut_CuentaBancaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PagoAut_CuentaBancariaDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoAut_CuentaBancariaDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PagoAut_BancoDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoAut_BancoDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PagoAut_ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoAut_Concepto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PagoAut_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoAut_Fecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosRow
            Get
                Return CType(Me.Rows(index),DocumentosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosRowChanging As DocumentosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosRowChanged As DocumentosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosRowDeleting As DocumentosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocumentosRowDeleted As DocumentosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocumentosRow(ByVal row As DocumentosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocumentosRow( _
                    ByVal parentProveedoresRowByFK_Documentos_Proveedores As ProveedoresRow,  _
                    ByVal parentClientesRowByFK_Documentos_Clientes As ClientesRow,  _
                    ByVal parentSucursalesRowByFK_Documentos_Sucursales As SucursalesRow,  _
                    ByVal parentTiposMovimientoRowByFK_Documentos_TiposMovimiento As TiposMovimientoRow,  _
                    ByVal parentAreasRowByFK_Documentos_Areas As AreasRow,  _
                    ByVal parentAlmacenesRowByFK_Documentos_Almacenes As AlmacenesRow,  _
                    ByVal Fecha As Date,  _
                    ByVal Concepto As String,  _
                    ByVal Estado As Integer,  _
                    ByVal Categoria1 As String,  _
                    ByVal Categoria2 As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal FechaVencimiento As Date,  _
                    ByVal NombreProveedor As String,  _
                    ByVal NombreCliente As String,  _
                    ByVal parentObrasRowByFK_Documentos_Obras As ObrasRow,  _
                    ByVal parentCatalogos1RowByFK_Documentos_Catalogos1 As Catalogos1Row,  _
                    ByVal parentCatalogos2RowByFK_Documentos_Catalogos2 As Catalogos2Row,  _
                    ByVal Concepto2 As String,  _
                    ByVal IDPersonalizado As String,  _
                    ByVal Encadenamiento2 As String,  _
                    ByVal Campo1 As String,  _
                    ByVal Campo2 As String,  _
                    ByVal IDMantenimiento As Integer,  _
                    ByVal ImporteAdicional1 As Double,  _
                    ByVal ImporteAdicional2 As Double,  _
                    ByVal FechaAprobado1 As Date,  _
                    ByVal FechaAprobado2 As Date,  _
                    ByVal NoContabilizado As Boolean,  _
                    ByVal UserAprobado1 As String,  _
                    ByVal UserAprobado2 As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal Impresiones As Integer,  _
                    ByVal FechaFirma1 As Date,  _
                    ByVal Impresiones2 As Integer,  _
                    ByVal FechaFirma2 As Date,  _
                    ByVal U_ID As String,  _
                    ByVal Sello As String,  _
                    ByVal Cadena As String,  _
                    ByVal AñoAprobacion As Integer,  _
                    ByVal NumeroAprobacion As String,  _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal MetodoPago As String,  _
                    ByVal FormaPago As String,  _
                    ByVal FACTURAS As String,  _
                    ByVal Certificado As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal UUIDSAT As String,  _
                    ByVal FechaTimbrado As Date,  _
                    ByVal CertificadoSAT As String,  _
                    ByVal Seleccionado As Boolean,  _
                    ByVal Resultado As String,  _
                    ByVal FechaAprobado3 As Date,  _
                    ByVal UserAprobado3 As String,  _
                    ByVal FechaAprobado As Date,  _
                    ByVal UserAprobado As String,  _
                    ByVal FechaAprobado4 As Date,  _
                    ByVal UserAprobado4 As String,  _
                    ByVal FechaAprobado5 As Date,  _
                    ByVal UserAprobado5 As String,  _
                    ByVal FechaAprobado6 As Date,  _
                    ByVal UserAprobado6 As String,  _
                    ByVal FechaAprobado7 As Date,  _
                    ByVal UserAprobado7 As String,  _
                    ByVal IDMonedero As Integer,  _
                    ByVal FechaAprobado8 As Date,  _
                    ByVal UserAprobado8 As String,  _
                    ByVal FechaAprobado9 As Date,  _
                    ByVal UserAprobado9 As String,  _
                    ByVal FechaAprobado10 As Date,  _
                    ByVal UserAprobado10 As String,  _
                    ByVal Importe As Double,  _
                    ByVal ImporteFacturado As Double,  _
                    ByVal SerieFolio As String,  _
                    ByVal NombreSucursal As String,  _
                    ByVal ClaseDoc As String,  _
                    ByVal EstadoStr As String,  _
                    ByVal PagoAut_Monto As Double,  _
                    ByVal PagoAut_CuentaBancaria As String,  _
                    ByVal PagoAut_CuentaBancariaDestino As String,  _
                    ByVal PagoAut_BancoDestino As String,  _
                    ByVal PagoAut_Concepto As String,  _
                    ByVal PagoAut_Fecha As Date) As DocumentosRow
            Dim rowDocumentosRow As DocumentosRow = CType(Me.NewRow,DocumentosRow)
            Dim columnValuesArray() As Object = New Object() { _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(7) = Fecha
            columnValuesArray(8) = Concepto
            columnValuesArray(9) = Estado
            columnValuesArray(10) = Categoria1
            columnValuesArray(11) = Categoria2
            columnValuesArray(12) = NValor1
            columnValuesArray(13) = NValor2
            columnValuesArray(14) = Fecha1
            columnValuesArray(15) = Fecha2
            columnValuesArray(16) = FechaVencimiento
            columnValuesArray(17) = NombreProveedor
            columnValuesArray(18) = NombreCliente
            columnValuesArray(22) = Concepto2
            columnValuesArray(23) = IDPersonalizado
            columnValuesArray(24) = Encadenamiento2
            columnValuesArray(25) = Campo1
            columnValuesArray(26) = Campo2
            columnValuesArray(27) = IDMantenimiento
            columnValuesArray(28) = ImporteAdicional1
            columnValuesArray(29) = ImporteAdicional2
            columnValuesArray(30) = FechaAprobado1
            columnValuesArray(31) = FechaAprobado2
            columnValuesArray(32) = NoContabilizado
            columnValuesArray(33) = UserAprobado1
            columnValuesArray(34) = UserAprobado2
            columnValuesArray(35) = CreatedBy
            columnValuesArray(36) = CreatedTime
            columnValuesArray(37) = Impresiones
            columnValuesArray(38) = FechaFirma1
            columnValuesArray(39) = Impresiones2
            columnValuesArray(40) = FechaFirma2
            columnValuesArray(41) = U_ID
            columnValuesArray(42) = Sello
            columnValuesArray(43) = Cadena
            columnValuesArray(44) = AñoAprobacion
            columnValuesArray(45) = NumeroAprobacion
            columnValuesArray(46) = Serie
            columnValuesArray(47) = Folio
            columnValuesArray(48) = MetodoPago
            columnValuesArray(49) = FormaPago
            columnValuesArray(50) = FACTURAS
            columnValuesArray(51) = Certificado
            columnValuesArray(52) = SelloSAT
            columnValuesArray(53) = UUIDSAT
            columnValuesArray(54) = FechaTimbrado
            columnValuesArray(55) = CertificadoSAT
            columnValuesArray(56) = Seleccionado
            columnValuesArray(57) = Resultado
            columnValuesArray(58) = FechaAprobado3
            columnValuesArray(59) = UserAprobado3
            columnValuesArray(60) = FechaAprobado
            columnValuesArray(61) = UserAprobado
            columnValuesArray(62) = FechaAprobado4
            columnValuesArray(63) = UserAprobado4
            columnValuesArray(64) = FechaAprobado5
            columnValuesArray(65) = UserAprobado5
            columnValuesArray(66) = FechaAprobado6
            columnValuesArray(67) = UserAprobado6
            columnValuesArray(68) = FechaAprobado7
            columnValuesArray(69) = UserAprobado7
            columnValuesArray(70) = IDMonedero
            columnValuesArray(71) = FechaAprobado8
            columnValuesArray(72) = UserAprobado8
            columnValuesArray(73) = FechaAprobado9
            columnValuesArray(74) = UserAprobado9
            columnValuesArray(75) = FechaAprobado10
            columnValuesArray(76) = UserAprobado10
            columnValuesArray(77) = Importe
            columnValuesArray(78) = ImporteFacturado
            columnValuesArray(79) = SerieFolio
            columnValuesArray(80) = NombreSucursal
            columnValuesArray(81) = ClaseDoc
            columnValuesArray(82) = EstadoStr
            columnValuesArray(83) = PagoAut_Monto
            columnValuesArray(84) = PagoAut_CuentaBancaria
            columnValuesArray(85) = PagoAut_CuentaBancariaDestino
            columnValuesArray(86) = PagoAut_BancoDestino
            columnValuesArray(87) = PagoAut_Concepto
            columnValuesArray(88) = PagoAut_Fecha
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
        
    End Class
    
End Class
End Namespace
