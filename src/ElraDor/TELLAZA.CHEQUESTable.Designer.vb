Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CHEQUESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChequeRow)
        
        Private columnIDCheque As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnBeneficiario As Global.System.Data.DataColumn
        
        Private columnCuentaBancaria As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnNumeroCheque As Global.System.Data.DataColumn
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnFechaAutorizado As Global.System.Data.DataColumn
        
        Private columnFechaFirmado As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnConcepto As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnPolNum As Global.System.Data.DataColumn
        
        Private columnFechaCobrado As Global.System.Data.DataColumn
        
        Private columnNoContabilizado As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnNumeroChequeInt As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnParcialidad As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnTemp_IDDocs As Global.System.Data.DataColumn
        
        Private columnAutorizadoPor As Global.System.Data.DataColumn
        
        Private columnFirmadoPor As Global.System.Data.DataColumn
        
        Private columnPrint As Global.System.Data.DataColumn
        
        Private columnSeleccionadoX As Global.System.Data.DataColumn
        
        Private columnBancoDestino As Global.System.Data.DataColumn
        
        Private columnCuentaBancariaDestino As Global.System.Data.DataColumn
        
        Private columnIDChequeConcentradora As Global.System.Data.DataColumn
        
        Private columnIDDocumentoBach As Global.System.Data.DataColumn
        
        Private columnImporteDepositar As Global.System.Data.DataColumn
        
        Private columnTC_Nombre As Global.System.Data.DataColumn
        
        Private columnTC_Banco As Global.System.Data.DataColumn
        
        Private columnTC_Numero As Global.System.Data.DataColumn
        
        Private columnTC_CCV As Global.System.Data.DataColumn
        
        Private columnTC_PlazoMSI As Global.System.Data.DataColumn
        
        Private columnTC_Telefono As Global.System.Data.DataColumn
        
        Private columnTC_IdentificacionCli As Global.System.Data.DataColumn
        
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        Private columnValor4 As Global.System.Data.DataColumn
        
        Private columnValor5 As Global.System.Data.DataColumn
        
        Private columnValor6 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnNValor4 As Global.System.Data.DataColumn
        
        Private columnNValor5 As Global.System.Data.DataColumn
        
        Private columnBValor1 As Global.System.Data.DataColumn
        
        Private columnBValor2 As Global.System.Data.DataColumn
        
        Private columnBValor3 As Global.System.Data.DataColumn
        
        Private columnPesosRecibidos As Global.System.Data.DataColumn
        
        Private columnUSDRecibidos As Global.System.Data.DataColumn
        
        Private columnCADRecibidos As Global.System.Data.DataColumn
        
        Private columnEURORecibidos As Global.System.Data.DataColumn
        
        Private columnUUIDSAT As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnSello As Global.System.Data.DataColumn
        
        Private columnCadena As Global.System.Data.DataColumn
        
        Private columnXMLStore As Global.System.Data.DataColumn
        
        Private columnCertificadoEmpresa As Global.System.Data.DataColumn
        
        Private columnSPEI_Cadena As Global.System.Data.DataColumn
        
        Private columnSPEI_Certificado As Global.System.Data.DataColumn
        
        Private columnSPEI_SelloPago As Global.System.Data.DataColumn
        
        Private columnSPEI_TipoCadena As Global.System.Data.DataColumn
        
        Private columnSPEI_ClaveRastreo As Global.System.Data.DataColumn
        
        Private columnIDMonedero As Global.System.Data.DataColumn
        
        Private columnIDNominaDetalle As Global.System.Data.DataColumn
        
        Private columnIDEmpleado As Global.System.Data.DataColumn
        
        Private columnCantidadPago As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SelloSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CertificadoSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property XMLStoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXMLStore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CertificadoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SPEI_CadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEI_Cadena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SPEI_CertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEI_Certificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SPEI_SelloPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEI_SelloPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SPEI_TipoCadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEI_TipoCadena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SPEI_ClaveRastreoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEI_ClaveRastreo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDMonederoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMonedero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDNominaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChequeRow
            Get
                Return CType(Me.Rows(index),ChequeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As CHEQUESRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As CHEQUESRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As CHEQUESRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As CHEQUESRowChangeEventHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub RemoveRow(ByVal row As ChequeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCHEQUESRow( _
                    ByVal Fecha As Date,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Importe As Double,  _
                    ByVal Beneficiario As String,  _
                    ByVal CuentaBancaria As BancosRow2,  _
                    ByVal TipoMovimiento As TiposMovimientoRow2,  _
                    ByVal NumeroCheque As String,  _
                    ByVal IDDocumento As Integer,  _
                    ByVal FechaAutorizado As Date,  _
                    ByVal FechaFirmado As Date,  _
                    ByVal Categoria1 As String,  _
                    ByVal Categoria2 As String,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal Concepto As String,  _
                    ByVal Estado As Integer,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Moneda As String,  _
                    ByVal PolNum As String,  _
                    ByVal FechaCobrado As Date,  _
                    ByVal NoContabilizado As Boolean,  _
                    ByVal U_ID As String,  _
                    ByVal NumeroChequeInt As Double,  _
                    ByVal MetodoPago As String,  _
                    ByVal Parcialidad As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal Temp_IDDocs As String,  _
                    ByVal AutorizadoPor As String,  _
                    ByVal FirmadoPor As String,  _
                    ByVal Print As Boolean,  _
                    ByVal SeleccionadoX As Boolean,  _
                    ByVal BancoDestino As String,  _
                    ByVal CuentaBancariaDestino As String,  _
                    ByVal IDChequeConcentradora As Integer,  _
                    ByVal IDDocumentoBach As String,  _
                    ByVal ImporteDepositar As Double,  _
                    ByVal TC_Nombre As String,  _
                    ByVal TC_Banco As String,  _
                    ByVal TC_Numero As String,  _
                    ByVal TC_CCV As String,  _
                    ByVal TC_PlazoMSI As Integer,  _
                    ByVal TC_Telefono As String,  _
                    ByVal TC_IdentificacionCli As String,  _
                    ByVal Valor1 As String,  _
                    ByVal Valor2 As String,  _
                    ByVal Valor3 As String,  _
                    ByVal Valor4 As String,  _
                    ByVal Valor5 As String,  _
                    ByVal Valor6 As String,  _
                    ByVal NValor3 As Double,  _
                    ByVal NValor4 As Double,  _
                    ByVal NValor5 As Double,  _
                    ByVal BValor1 As Boolean,  _
                    ByVal BValor2 As Boolean,  _
                    ByVal BValor3 As Boolean,  _
                    ByVal PesosRecibidos As Double,  _
                    ByVal USDRecibidos As Double,  _
                    ByVal CADRecibidos As Double,  _
                    ByVal EURORecibidos As Double,  _
                    ByVal UUIDSAT As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal FechaTimbrado As Date,  _
                    ByVal CertificadoSAT As String,  _
                    ByVal Sello As String,  _
                    ByVal Cadena As String,  _
                    ByVal XMLStore As String,  _
                    ByVal CertificadoEmpresa As String,  _
                    ByVal SPEI_Cadena As String,  _
                    ByVal SPEI_Certificado As String,  _
                    ByVal SPEI_SelloPago As String,  _
                    ByVal SPEI_TipoCadena As String,  _
                    ByVal SPEI_ClaveRastreo As String,  _
                    ByVal IDMonedero As Integer,  _
                    ByVal IDNominaDetalle As Integer,  _
                    ByVal IDEmpleado As Integer,  _
                    ByVal CantidadPago As Double) As ChequeRow
            Dim rowCHEQUESRow As ChequeRow = CType(Me.NewRow,ChequeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, NumSuc, Importe, Beneficiario, Nothing, Nothing, NumeroCheque, IDDocumento, FechaAutorizado, FechaFirmado, Categoria1, Categoria2, Fecha1, Fecha2, NValor1, NValor2, Concepto, Estado, TipoCambio, Moneda, PolNum, FechaCobrado, NoContabilizado, U_ID, NumeroChequeInt, MetodoPago, Parcialidad, CreatedBy, CreatedTime, Temp_IDDocs, AutorizadoPor, FirmadoPor, Print, SeleccionadoX, BancoDestino, CuentaBancariaDestino, IDChequeConcentradora, IDDocumentoBach, ImporteDepositar, TC_Nombre, TC_Banco, TC_Numero, TC_CCV, TC_PlazoMSI, TC_Telefono, TC_IdentificacionCli, Valor1, Valor2, Valor3, Valor4, Valor5, Valor6, NValor3, NValor4, NValor5, BValor1, BValor2, BValor3, PesosRecibidos, USDRecibidos, CADRecibidos, EURORecibidos, UUIDSAT, SelloSAT, FechaTimbrado, CertificadoSAT, Sello, Cadena, XMLStore, CertificadoEmpresa, SPEI_Cadena, SPEI_Certificado, SPEI_SelloPago, SPEI_TipoCadena, SPEI_ClaveRastreo, IDMonedero, IDNominaDetalle, IDEmpleado, CantidadPago}
            If (Not (CuentaBancaria) Is Nothing) Then
                columnValuesArray(5) = CuentaBancaria(0)
            End If
            If (Not (TipoMovimiento) Is Nothing) Then
                columnValuesArray(6) = TipoMovimiento(0)
            End If
            rowCHEQUESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCHEQUESRow)
            Return rowCHEQUESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDCheque(ByVal IDCheque As Integer) As ChequeRow
            Return CType(Me.Rows.Find(New Object() {IDCheque}),ChequeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CHEQUESDataTable = CType(MyBase.Clone,CHEQUESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CHEQUESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCheque = MyBase.Columns("IDCheque")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnBeneficiario = MyBase.Columns("Beneficiario")
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnNumeroCheque = MyBase.Columns("NumeroCheque")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnFechaAutorizado = MyBase.Columns("FechaAutorizado")
            Me.columnFechaFirmado = MyBase.Columns("FechaFirmado")
            Me.columnCategoria1 = MyBase.Columns("Categoria1")
            Me.columnCategoria2 = MyBase.Columns("Categoria2")
            Me.columnFecha1 = MyBase.Columns("Fecha1")
            Me.columnFecha2 = MyBase.Columns("Fecha2")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnPolNum = MyBase.Columns("PolNum")
            Me.columnFechaCobrado = MyBase.Columns("FechaCobrado")
            Me.columnNoContabilizado = MyBase.Columns("NoContabilizado")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnNumeroChequeInt = MyBase.Columns("NumeroChequeInt")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnParcialidad = MyBase.Columns("Parcialidad")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnTemp_IDDocs = MyBase.Columns("Temp_IDDocs")
            Me.columnAutorizadoPor = MyBase.Columns("AutorizadoPor")
            Me.columnFirmadoPor = MyBase.Columns("FirmadoPor")
            Me.columnPrint = MyBase.Columns("Print")
            Me.columnSeleccionadoX = MyBase.Columns("SeleccionadoX")
            Me.columnBancoDestino = MyBase.Columns("BancoDestino")
            Me.columnCuentaBancariaDestino = MyBase.Columns("CuentaBancariaDestino")
            Me.columnIDChequeConcentradora = MyBase.Columns("IDChequeConcentradora")
            Me.columnIDDocumentoBach = MyBase.Columns("IDDocumentoBach")
            Me.columnImporteDepositar = MyBase.Columns("ImporteDepositar")
            Me.columnTC_Nombre = MyBase.Columns("TC_Nombre")
            Me.columnTC_Banco = MyBase.Columns("TC_Banco")
            Me.columnTC_Numero = MyBase.Columns("TC_Numero")
            Me.columnTC_CCV = MyBase.Columns("TC_CCV")
            Me.columnTC_PlazoMSI = MyBase.Columns("TC_PlazoMSI")
            Me.columnTC_Telefono = MyBase.Columns("TC_Telefono")
            Me.columnTC_IdentificacionCli = MyBase.Columns("TC_IdentificacionCli")
            Me.columnValor1 = MyBase.Columns("Valor1")
            Me.columnValor2 = MyBase.Columns("Valor2")
            Me.columnValor3 = MyBase.Columns("Valor3")
            Me.columnValor4 = MyBase.Columns("Valor4")
            Me.columnValor5 = MyBase.Columns("Valor5")
            Me.columnValor6 = MyBase.Columns("Valor6")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnNValor4 = MyBase.Columns("NValor4")
            Me.columnNValor5 = MyBase.Columns("NValor5")
            Me.columnBValor1 = MyBase.Columns("BValor1")
            Me.columnBValor2 = MyBase.Columns("BValor2")
            Me.columnBValor3 = MyBase.Columns("BValor3")
            Me.columnPesosRecibidos = MyBase.Columns("PesosRecibidos")
            Me.columnUSDRecibidos = MyBase.Columns("USDRecibidos")
            Me.columnCADRecibidos = MyBase.Columns("CADRecibidos")
            Me.columnEURORecibidos = MyBase.Columns("EURORecibidos")
            Me.columnUUIDSAT = MyBase.Columns("UUIDSAT")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnCertificadoSAT = MyBase.Columns("CertificadoSAT")
            Me.columnSello = MyBase.Columns("Sello")
            Me.columnCadena = MyBase.Columns("Cadena")
            Me.columnXMLStore = MyBase.Columns("XMLStore")
            Me.columnCertificadoEmpresa = MyBase.Columns("CertificadoEmpresa")
            Me.columnSPEI_Cadena = MyBase.Columns("SPEI_Cadena")
            Me.columnSPEI_Certificado = MyBase.Columns("SPEI_Certificado")
            Me.columnSPEI_SelloPago = MyBase.Columns("SPEI_SelloPago")
            Me.columnSPEI_TipoCadena = MyBase.Columns("SPEI_TipoCadena")
            Me.columnSPEI_ClaveRastreo = MyBase.Columns("SPEI_ClaveRastreo")
            Me.columnIDMonedero = MyBase.Columns("IDMonedero")
            Me.columnIDNominaDetalle = MyBase.Columns("IDNominaDetalle")
            Me.columnIDEmpleado = MyBase.Columns("IDEmpleado")
            Me.columnCantidadPago = MyBase.Columns("CantidadPago")
            Me.columnCodigoBanco = MyBase.Columns("CodigoBanco")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodigo = MyBase.Columns("Codigo")
        End Sub
        
    End Class
    
End Class
End Namespace
