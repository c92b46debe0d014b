Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow)
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnNExterior As Global.System.Data.DataColumn
        
        Private columnNInterior As Global.System.Data.DataColumn
        
        Private columnCodPostal As Global.System.Data.DataColumn
        
        Private columnCiudad As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnColonia As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnTipoTercero As Global.System.Data.DataColumn
        
        Private columnPrecioLista As Global.System.Data.DataColumn
        
        Private columnDescuentoDefault As Global.System.Data.DataColumn
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnResidencia As Global.System.Data.DataColumn
        
        Private columnNacionalidad As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnSaldoInicial As Global.System.Data.DataColumn
        
        Private columnFechaSaldo As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnCalle As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnIDFiscal As Global.System.Data.DataColumn
        
        Private columnLimiteCredito As Global.System.Data.DataColumn
        
        Private columnGrupoComercial As Global.System.Data.DataColumn
        
        Private columnPorcGanacia As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnPass As Global.System.Data.DataColumn
        
        Private columnContacto As Global.System.Data.DataColumn
        
        Private columnBanco1 As Global.System.Data.DataColumn
        
        Private columnClabe1 As Global.System.Data.DataColumn
        
        Private columnBanco2 As Global.System.Data.DataColumn
        
        Private columnClabe2 As Global.System.Data.DataColumn
        
        Private columnSeleccionado As Global.System.Data.DataColumn
        
        Private columnResultado As Global.System.Data.DataColumn
        
        Private columnCuentaCliente As Global.System.Data.DataColumn
        
        Private columnCuentaProveedor As Global.System.Data.DataColumn
        
        Private columnCuentaOtros As Global.System.Data.DataColumn
        
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        Private columnValor4 As Global.System.Data.DataColumn
        
        Private columnValor5 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnNValor4 As Global.System.Data.DataColumn
        
        Private columnNValor5 As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnFecha3 As Global.System.Data.DataColumn
        
        Private columnBValor1 As Global.System.Data.DataColumn
        
        Private columnBValor2 As Global.System.Data.DataColumn
        
        Private columnBValor3 As Global.System.Data.DataColumn
        
        Private columnBValor4 As Global.System.Data.DataColumn
        
        Private columnBValor5 As Global.System.Data.DataColumn
        
        Private columnValor6 As Global.System.Data.DataColumn
        
        Private columnValor7 As Global.System.Data.DataColumn
        
        Private columnValor8 As Global.System.Data.DataColumn
        
        Private columnValor9 As Global.System.Data.DataColumn
        
        Private columnValor10 As Global.System.Data.DataColumn
        
        Private columnValor11 As Global.System.Data.DataColumn
        
        Private columnValor12 As Global.System.Data.DataColumn
        
        Private columnValor13 As Global.System.Data.DataColumn
        
        Private columnValor14 As Global.System.Data.DataColumn
        
        Private columnValor15 As Global.System.Data.DataColumn
        
        Private columnValor16 As Global.System.Data.DataColumn
        
        Private columnValor17 As Global.System.Data.DataColumn
        
        Private columnValor18 As Global.System.Data.DataColumn
        
        Private columnValor19 As Global.System.Data.DataColumn
        
        Private columnValor20 As Global.System.Data.DataColumn
        
        Private columnPF_Nombre As Global.System.Data.DataColumn
        
        Private columnPF_ApellidoPaterno As Global.System.Data.DataColumn
        
        Private columnPF_ApellidoMaterno As Global.System.Data.DataColumn
        
        Private columnDiasCredito As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnSAT_UsoCFDI As Global.System.Data.DataColumn
        
        Private columnSAT_FormaPago As Global.System.Data.DataColumn
        
        Private columnSAT_MetodoPago As Global.System.Data.DataColumn
        
        Private columnRegimenFiscalReceptor As Global.System.Data.DataColumn
        
        Private columnHuellaURU As Global.System.Data.DataColumn
        
        Private columnDiasEntrega As Global.System.Data.DataColumn
        
        Private columnHuellaURU2 As Global.System.Data.DataColumn
        
        Private columnHuellaURU3 As Global.System.Data.DataColumn
        
        Private columnHuellaURU4 As Global.System.Data.DataColumn
        
        Private columnBanco_MontoMaximoPago As Global.System.Data.DataColumn
        
        Private columnBanco_Moneda As Global.System.Data.DataColumn
        
        Private columnBanco_Alias As Global.System.Data.DataColumn
        
        Private columnBanco_RespuestaOperacion As Global.System.Data.DataColumn
        
        Private columnBanco_CIE As Global.System.Data.DataColumn
        
        Private columnBanco_CIE_Referencia As Global.System.Data.DataColumn
        
        Private columnBanco_CIE_Concepto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnNExterior = MyBase.Columns("NExterior")
            Me.columnNInterior = MyBase.Columns("NInterior")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnCiudad = MyBase.Columns("Ciudad")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTipoTercero = MyBase.Columns("TipoTercero")
            Me.columnPrecioLista = MyBase.Columns("PrecioLista")
            Me.columnDescuentoDefault = MyBase.Columns("DescuentoDefault")
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnResidencia = MyBase.Columns("Residencia")
            Me.columnNacionalidad = MyBase.Columns("Nacionalidad")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnSaldoInicial = MyBase.Columns("SaldoInicial")
            Me.columnFechaSaldo = MyBase.Columns("FechaSaldo")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnCalle = MyBase.Columns("Calle")
            Me.columnemail = MyBase.Columns("email")
            Me.columnIDFiscal = MyBase.Columns("IDFiscal")
            Me.columnLimiteCredito = MyBase.Columns("LimiteCredito")
            Me.columnGrupoComercial = MyBase.Columns("GrupoComercial")
            Me.columnPorcGanacia = MyBase.Columns("PorcGanacia")
            Me.columnCategoria1 = MyBase.Columns("Categoria1")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnPass = MyBase.Columns("Pass")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnBanco1 = MyBase.Columns("Banco1")
            Me.columnClabe1 = MyBase.Columns("Clabe1")
            Me.columnBanco2 = MyBase.Columns("Banco2")
            Me.columnClabe2 = MyBase.Columns("Clabe2")
            Me.columnSeleccionado = MyBase.Columns("Seleccionado")
            Me.columnResultado = MyBase.Columns("Resultado")
            Me.columnCuentaCliente = MyBase.Columns("CuentaCliente")
            Me.columnCuentaProveedor = MyBase.Columns("CuentaProveedor")
            Me.columnCuentaOtros = MyBase.Columns("CuentaOtros")
            Me.columnValor1 = MyBase.Columns("Valor1")
            Me.columnValor2 = MyBase.Columns("Valor2")
            Me.columnValor3 = MyBase.Columns("Valor3")
            Me.columnValor4 = MyBase.Columns("Valor4")
            Me.columnValor5 = MyBase.Columns("Valor5")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnNValor4 = MyBase.Columns("NValor4")
            Me.columnNValor5 = MyBase.Columns("NValor5")
            Me.columnFecha1 = MyBase.Columns("Fecha1")
            Me.columnFecha2 = MyBase.Columns("Fecha2")
            Me.columnFecha3 = MyBase.Columns("Fecha3")
            Me.columnBValor1 = MyBase.Columns("BValor1")
            Me.columnBValor2 = MyBase.Columns("BValor2")
            Me.columnBValor3 = MyBase.Columns("BValor3")
            Me.columnBValor4 = MyBase.Columns("BValor4")
            Me.columnBValor5 = MyBase.Columns("BValor5")
            Me.columnValor6 = MyBase.Columns("Valor6")
            Me.columnValor7 = MyBase.Columns("Valor7")
            Me.columnValor8 = MyBase.Columns("Valor8")
            Me.columnValor9 = MyBase.Columns("Valor9")
            Me.columnValor10 = MyBase.Columns("Valor10")
            Me.columnValor11 = MyBase.Columns("Valor11")
            Me.columnValor12 = MyBase.Columns("Valor12")
            Me.columnValor13 = MyBase.Columns("Valor13")
            Me.columnValor14 = MyBase.Columns("Valor14")
            Me.columnValor15 = MyBase.Columns("Valor15")
            Me.columnValor16 = MyBase.Columns("Valor16")
            Me.columnValor17 = MyBase.Columns("Valor17")
            Me.columnValor18 = MyBase.Columns("Valor18")
            Me.columnValor19 = MyBase.Columns("Valor19")
            Me.columnValor20 = MyBase.Columns("Valor20")
            Me.columnPF_Nombre = MyBase.Columns("PF_Nombre")
            Me.columnPF_ApellidoPaterno = MyBase.Columns("PF_ApellidoPaterno")
            Me.columnPF_ApellidoMaterno = MyBase.Columns("PF_ApellidoMaterno")
            Me.columnDiasCredito = MyBase.Columns("DiasCredito")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnSAT_UsoCFDI = MyBase.Columns("SAT_UsoCFDI")
            Me.columnSAT_FormaPago = MyBase.Columns("SAT_FormaPago")
            Me.columnSAT_MetodoPago = MyBase.Columns("SAT_MetodoPago")
            Me.columnRegimenFiscalReceptor = MyBase.Columns("RegimenFiscalReceptor")
            Me.columnHuellaURU = MyBase.Columns("HuellaURU")
            Me.columnDiasEntrega = MyBase.Columns("DiasEntrega")
            Me.columnHuellaURU2 = MyBase.Columns("HuellaURU2")
            Me.columnHuellaURU3 = MyBase.Columns("HuellaURU3")
            Me.columnHuellaURU4 = MyBase.Columns("HuellaURU4")
            Me.columnBanco_MontoMaximoPago = MyBase.Columns("Banco_MontoMaximoPago")
            Me.columnBanco_Moneda = MyBase.Columns("Banco_Moneda")
            Me.columnBanco_Alias = MyBase.Columns("Banco_Alias")
            Me.columnBanco_RespuestaOperacion = MyBase.Columns("Banco_RespuestaOperacion")
            Me.columnBanco_CIE = MyBase.Columns("Banco_CIE")
            Me.columnBanco_CIE_Referencia = MyBase.Columns("Banco_CIE_Referencia")
            Me.columnBanco_CIE_Concepto = MyBase.Columns("Banco_CIE_Concepto")
        End Sub
        
    End Class
    
End Class
End Namespace
