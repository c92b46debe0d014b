Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CHEQUESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChequeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDCheque = New Global.System.Data.DataColumn("IDCheque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDCheque)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha)
            Me.columnNumSuc = New Global.System.Data.DataColumn("NumSuc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumSuc)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnImporte)
            Me.columnBeneficiario = New Global.System.Data.DataColumn("Beneficiario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBeneficiario)
            Me.columnCuentaBancaria = New Global.System.Data.DataColumn("CuentaBancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCuentaBancaria)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTipoMovimiento)
            Me.columnNumeroCheque = New Global.System.Data.DataColumn("NumeroCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumeroCheque)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDDocumento)
            Me.columnFechaAutorizado = New Global.System.Data.DataColumn("FechaAutorizado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaAutorizado)
            Me.columnFechaFirmado = New Global.System.Data.DataColumn("FechaFirmado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaFirmado)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCategoria1)
            Me.columnCategoria2 = New Global.System.Data.DataColumn("Categoria2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCategoria2)
            Me.columnFecha1 = New Global.System.Data.DataColumn("Fecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn("Fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha2)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNValor2)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnConcepto)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEstado)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMoneda)
            Me.columnPolNum = New Global.System.Data.DataColumn("PolNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPolNum)
            Me.columnFechaCobrado = New Global.System.Data.DataColumn("FechaCobrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaCobrado)
            Me.columnNoContabilizado = New Global.System.Data.DataColumn("NoContabilizado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNoContabilizado)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnU_ID)
            Me.columnNumeroChequeInt = New Global.System.Data.DataColumn("NumeroChequeInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumeroChequeInt)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMetodoPago)
            Me.columnParcialidad = New Global.System.Data.DataColumn("Parcialidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParcialidad)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreatedTime)
            Me.columnTemp_IDDocs = New Global.System.Data.DataColumn("Temp_IDDocs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTemp_IDDocs)
            Me.columnAutorizadoPor = New Global.System.Data.DataColumn("AutorizadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAutorizadoPor)
            Me.columnFirmadoPor = New Global.System.Data.DataColumn("FirmadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFirmadoPor)
            Me.columnPrint = New Global.System.Data.DataColumn("Print", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrint)
            Me.columnSeleccionadoX = New Global.System.Data.DataColumn("SeleccionadoX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSeleccionadoX)
            Me.columnBancoDestino = New Global.System.Data.DataColumn("BancoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBancoDestino)
            Me.columnCuentaBancariaDestino = New Global.System.Data.DataColumn("CuentaBancariaDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCuentaBancariaDestino)
            Me.columnIDChequeConcentradora = New Global.System.Data.DataColumn("IDChequeConcentradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDChequeConcentradora)
            Me.columnIDDocumentoBach = New Global.System.Data.DataColumn("IDDocumentoBach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDDocumentoBach)
            Me.columnImporteDepositar = New Global.System.Data.DataColumn("ImporteDepositar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnImporteDepositar)
            Me.columnTC_Nombre = New Global.System.Data.DataColumn("TC_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_Nombre)
            Me.columnTC_Banco = New Global.System.Data.DataColumn("TC_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_Banco)
            Me.columnTC_Numero = New Global.System.Data.DataColumn("TC_Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_Numero)
            Me.columnTC_CCV = New Global.System.Data.DataColumn("TC_CCV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_CCV)
            Me.columnTC_PlazoMSI = New Global.System.Data.DataColumn("TC_PlazoMSI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_PlazoMSI)
            Me.columnTC_Telefono = New Global.System.Data.DataColumn("TC_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_Telefono)
            Me.columnTC_IdentificacionCli = New Global.System.Data.DataColumn("TC_IdentificacionCli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTC_IdentificacionCli)
            Me.columnValor1 = New Global.System.Data.DataColumn("Valor1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValor1)
            Me.columnValor2 = New Global.System.Data.DataColumn("Valor2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValor2)
            Me.columnValor3 = New Global.System.Data.DataColumn("Valor3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValor3)
            Me.columnValor4 = New Global.System.Data.DataColumn("Valor4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValor4)
            Me.columnValor5 = New Global.System.Data.DataColumn("Valor5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValor5)
            Me.columnValor6 = New Global.System.Data.DataColumn("Valor6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValor6)
            Me.columnNValor3 = New Global.System.Data.DataColumn("NValor3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNValor3)
            Me.columnNValor4 = New Global.System.Data.DataColumn("NValor4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNValor4)
            Me.columnNValor5 = New Global.System.Data.DataColumn("NValor5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNValor5)
            Me.columnBValor1 = New Global.System.Data.DataColumn("BValor1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBValor1)
            Me.columnBValor2 = New Global.System.Data.DataColumn("BValor2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBValor2)
            Me.columnBValor3 = New Global.System.Data.DataColumn("BValor3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBValor3)
            Me.columnPesosRecibidos = New Global.System.Data.DataColumn("PesosRecibidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPesosRecibidos)
            Me.columnUSDRecibidos = New Global.System.Data.DataColumn("USDRecibidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUSDRecibidos)
            Me.columnCADRecibidos = New Global.System.Data.DataColumn("CADRecibidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCADRecibidos)
            Me.columnEURORecibidos = New Global.System.Data.DataColumn("EURORecibidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEURORecibidos)
            Me.columnUUIDSAT = New Global.System.Data.DataColumn("UUIDSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUUIDSAT)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSelloSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCertificadoSAT = New Global.System.Data.DataColumn("CertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCertificadoSAT)
            Me.columnSello = New Global.System.Data.DataColumn("Sello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSello)
            Me.columnCadena = New Global.System.Data.DataColumn("Cadena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCadena)
            Me.columnXMLStore = New Global.System.Data.DataColumn("XMLStore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnXMLStore)
            Me.columnCertificadoEmpresa = New Global.System.Data.DataColumn("CertificadoEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCertificadoEmpresa)
            Me.columnSPEI_Cadena = New Global.System.Data.DataColumn("SPEI_Cadena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSPEI_Cadena)
            Me.columnSPEI_Certificado = New Global.System.Data.DataColumn("SPEI_Certificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSPEI_Certificado)
            Me.columnSPEI_SelloPago = New Global.System.Data.DataColumn("SPEI_SelloPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSPEI_SelloPago)
            Me.columnSPEI_TipoCadena = New Global.System.Data.DataColumn("SPEI_TipoCadena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSPEI_TipoCadena)
            Me.columnSPEI_ClaveRastreo = New Global.System.Data.DataColumn("SPEI_ClaveRastreo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSPEI_ClaveRastreo)
            Me.columnIDMonedero = New Global.System.Data.DataColumn("IDMonedero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDMonedero)
            Me.columnIDNominaDetalle = New Global.System.Data.DataColumn("IDNominaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDNominaDetalle)
            Me.columnIDEmpleado = New Global.System.Data.DataColumn("IDEmpleado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDEmpleado)
            Me.columnCantidadPago = New Global.System.Data.DataColumn("CantidadPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCantidadPago)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CHEQUESKey1", New Global.System.Data.DataColumn() {Me.columnIDCheque}, true))
            Me.columnIDCheque.AutoIncrement = true
            Me.columnIDCheque.AutoIncrementSeed = -1
            Me.columnIDCheque.AutoIncrementStep = -1
            Me.columnIDCheque.AllowDBNull = false
            Me.columnIDCheque.ReadOnly = true
            Me.columnIDCheque.Unique = true
            Me.columnBeneficiario.MaxLength = 50
            Me.columnCuentaBancaria.MaxLength = 20
            Me.columnNumeroCheque.MaxLength = 50
            Me.columnCategoria1.MaxLength = 50
            Me.columnCategoria2.MaxLength = 50
            Me.columnConcepto.MaxLength = 250
            Me.columnMoneda.MaxLength = 10
            Me.columnPolNum.MaxLength = 50
            Me.columnU_ID.MaxLength = 8
            Me.columnMetodoPago.MaxLength = 50
            Me.columnParcialidad.MaxLength = 50
            Me.columnCreatedBy.MaxLength = 50
            Me.columnAutorizadoPor.MaxLength = 50
            Me.columnFirmadoPor.MaxLength = 50
            Me.columnBancoDestino.MaxLength = 50
            Me.columnCuentaBancariaDestino.MaxLength = 20
            Me.columnTC_Nombre.MaxLength = 50
            Me.columnTC_Banco.MaxLength = 50
            Me.columnTC_Numero.MaxLength = 50
            Me.columnTC_CCV.MaxLength = 10
            Me.columnTC_Telefono.MaxLength = 50
            Me.columnTC_IdentificacionCli.MaxLength = 50
            Me.columnValor1.MaxLength = 200
            Me.columnValor2.MaxLength = 200
            Me.columnValor3.MaxLength = 200
            Me.columnValor4.MaxLength = 200
            Me.columnValor5.MaxLength = 200
            Me.columnValor6.MaxLength = 200
            Me.columnUUIDSAT.MaxLength = 50
            Me.columnSelloSAT.MaxLength = 250
            Me.columnCertificadoSAT.MaxLength = 50
            Me.columnSello.MaxLength = 250
            Me.columnCadena.MaxLength = 250
            Me.columnXMLStore.MaxLength = 50
            Me.columnCertificadoEmpresa.MaxLength = 50
            Me.columnSPEI_Cadena.MaxLength = 50
            Me.columnSPEI_Certificado.MaxLength = 50
            Me.columnSPEI_SelloPago.MaxLength = 50
            Me.columnSPEI_TipoCadena.MaxLength = 50
            Me.columnSPEI_ClaveRastreo.MaxLength = 50
            Me.columnCodigoBanco = New Global.System.Data.DataColumn("CodigoBanco", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBanco)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewChequeRow() As ChequeRow
            Return CType(Me.NewRow,ChequeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChequeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChequeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RowChanged(Me, New ChequeRowChangeEvent(CType(e.Row,ChequeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RowChanging(Me, New ChequeRowChangeEvent(CType(e.Row,ChequeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RowDeleted(Me, New ChequeRowChangeEvent(CType(e.Row,ChequeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RowDeleting(Me, New ChequeRowChangeEvent(CType(e.Row,ChequeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddRow(ByVal row As ChequeRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
