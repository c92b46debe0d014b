Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class SYSAVIA_Finanzas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow2)
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnCalle As Global.System.Data.DataColumn
        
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
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnTipoTercero As Global.System.Data.DataColumn
        
        Private columnPrecioLista As Global.System.Data.DataColumn
        
        Private columnDescuentoDefault As Global.System.Data.DataColumn
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnIDFiscal As Global.System.Data.DataColumn
        
        Private columnResidencia As Global.System.Data.DataColumn
        
        Private columnNacionalidad As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnSaldoInicial As Global.System.Data.DataColumn
        
        Private columnFechaSaldo As Global.System.Data.DataColumn
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As ClientesRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As ClientesRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As ClientesRowChangeEventHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As ClientesRow2)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRow( _
                    ByVal NombreCliente As String,  _
                    ByVal Calle As String,  _
                    ByVal NExterior As String,  _
                    ByVal NInterior As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Ciudad As String,  _
                    ByVal Estado As String,  _
                    ByVal Pais As String,  _
                    ByVal Colonia As String,  _
                    ByVal Referencia As String,  _
                    ByVal RFC As String,  _
                    ByVal Telefono As String,  _
                    ByVal email As String,  _
                    ByVal Tipo As Integer,  _
                    ByVal TipoTercero As String,  _
                    ByVal PrecioLista As Double,  _
                    ByVal DescuentoDefault As Double,  _
                    ByVal Subcuenta As String,  _
                    ByVal IDFiscal As String,  _
                    ByVal Residencia As String,  _
                    ByVal Nacionalidad As String,  _
                    ByVal Municipio As String,  _
                    ByVal SaldoInicial As Double,  _
                    ByVal FechaSaldo As Global.System.DateTime,  _
                    ByVal LimiteCredito As Double,  _
                    ByVal GrupoComercial As String,  _
                    ByVal PorcGanacia As Double,  _
                    ByVal Categoria1 As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal Pass As String,  _
                    ByVal Contacto As String,  _
                    ByVal Banco1 As String,  _
                    ByVal Clabe1 As String,  _
                    ByVal Banco2 As String,  _
                    ByVal Clabe2 As String,  _
                    ByVal CuentaCliente As String,  _
                    ByVal CuentaProveedor As String,  _
                    ByVal CuentaOtros As String,  _
                    ByVal Valor1 As String,  _
                    ByVal Valor2 As String,  _
                    ByVal Valor3 As String,  _
                    ByVal Valor4 As String,  _
                    ByVal Valor5 As String,  _
                    ByVal NValor2 As Double,  _
                    ByVal NValor3 As Double,  _
                    ByVal NValor4 As Double,  _
                    ByVal NValor5 As Double,  _
                    ByVal Fecha1 As Global.System.DateTime,  _
                    ByVal Fecha2 As Global.System.DateTime,  _
                    ByVal Fecha3 As Global.System.DateTime,  _
                    ByVal BValor1 As Boolean,  _
                    ByVal BValor2 As Boolean,  _
                    ByVal BValor3 As Boolean,  _
                    ByVal BValor4 As Boolean,  _
                    ByVal BValor5 As Boolean,  _
                    ByVal Valor6 As String,  _
                    ByVal Valor7 As String,  _
                    ByVal Valor8 As String,  _
                    ByVal Valor9 As String,  _
                    ByVal Valor10 As String,  _
                    ByVal Valor11 As String,  _
                    ByVal Valor12 As String,  _
                    ByVal Valor13 As String,  _
                    ByVal Valor14 As String,  _
                    ByVal Valor15 As String,  _
                    ByVal Valor16 As String,  _
                    ByVal Valor17 As String,  _
                    ByVal Valor18 As String,  _
                    ByVal Valor19 As String,  _
                    ByVal Valor20 As String,  _
                    ByVal PF_Nombre As String,  _
                    ByVal PF_ApellidoPaterno As String,  _
                    ByVal PF_ApellidoMaterno As String,  _
                    ByVal DiasCredito As Integer,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Global.System.DateTime) As ClientesRow2
            Dim rowClientes As ClientesRow2 = CType(Me.NewRow,ClientesRow2)
            Dim columnValuesArray() As Object = New Object() {Nothing, NombreCliente, Calle, NExterior, NInterior, CodPostal, Ciudad, Estado, Pais, Colonia, Referencia, RFC, Telefono, email, Tipo, TipoTercero, PrecioLista, DescuentoDefault, Subcuenta, IDFiscal, Residencia, Nacionalidad, Municipio, SaldoInicial, FechaSaldo, LimiteCredito, GrupoComercial, PorcGanacia, Categoria1, NValor1, Pass, Contacto, Banco1, Clabe1, Banco2, Clabe2, CuentaCliente, CuentaProveedor, CuentaOtros, Valor1, Valor2, Valor3, Valor4, Valor5, NValor2, NValor3, NValor4, NValor5, Fecha1, Fecha2, Fecha3, BValor1, BValor2, BValor3, BValor4, BValor5, Valor6, Valor7, Valor8, Valor9, Valor10, Valor11, Valor12, Valor13, Valor14, Valor15, Valor16, Valor17, Valor18, Valor19, Valor20, PF_Nombre, PF_ApellidoPaterno, PF_ApellidoMaterno, DiasCredito, CreatedBy, CreatedTime}
            rowClientes.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientes)
            Return rowClientes
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindById(ByVal IDCliente As Integer) As ClientesRow2
            Return CType(Me.Rows.Find(New Object() {IDCliente}),ClientesRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientesDataTable = CType(MyBase.Clone,ClientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnCalle = MyBase.Columns("Calle")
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
            Me.columnemail = MyBase.Columns("email")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTipoTercero = MyBase.Columns("TipoTercero")
            Me.columnPrecioLista = MyBase.Columns("PrecioLista")
            Me.columnDescuentoDefault = MyBase.Columns("DescuentoDefault")
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnIDFiscal = MyBase.Columns("IDFiscal")
            Me.columnResidencia = MyBase.Columns("Residencia")
            Me.columnNacionalidad = MyBase.Columns("Nacionalidad")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnSaldoInicial = MyBase.Columns("SaldoInicial")
            Me.columnFechaSaldo = MyBase.Columns("FechaSaldo")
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
            Me.columncnctid = MyBase.Columns("cnctid")
            Me.columncnctNumero = MyBase.Columns("cnctNumero")
            Me.columncnctGrupo = MyBase.Columns("cnctGrupo")
            Me.columncnctTipo = MyBase.Columns("cnctTipo")
            Me.columncnctActivo = MyBase.Columns("cnctActivo")
            Me.columncnctFecha = MyBase.Columns("cnctFecha")
            Me.columncnctSaldo = MyBase.Columns("cnctSaldo")
            Me.columncnctMoneda = MyBase.Columns("cnctMoneda")
            Me.columncnctPlazo = MyBase.Columns("cnctPlazo")
            Me.columncnctDuns = MyBase.Columns("cnctDuns")
            Me.columncnctMargen = MyBase.Columns("cnctMargen")
            Me.columnsucdNombre = MyBase.Columns("sucdNombre")
            Me.columncnctMovil = MyBase.Columns("cnctMovil")
            Me.columncnctTelefono = MyBase.Columns("cnctTelefono")
            Me.columncnctEmail = MyBase.Columns("cnctEmail")
            Me.columncnctWeb = MyBase.Columns("cnctWeb")
            Me.columncnctDomicilio = MyBase.Columns("cnctDomicilio")
            Me.columncnctFactura = MyBase.Columns("cnctFactura")
            Me.columncnctTipoVenta = MyBase.Columns("cnctTipoVenta")
            Me.columncnctNacional = MyBase.Columns("cnctNacional")
            Me.columncnctCiudad = MyBase.Columns("cnctCiudad")
            Me.columncnctProvincia = MyBase.Columns("cnctProvincia")
            Me.columncnctPais = MyBase.Columns("cnctPais")
            Me.columnsucdDireccion = MyBase.Columns("sucdDireccion")
            Me.columncnctLibrador = MyBase.Columns("cnctLibrador")
            Me.columncnctSaldoAnterior = MyBase.Columns("cnctSaldoAnterior")
            Me.columncnctSaldoActual = MyBase.Columns("cnctSaldoActual")
            Me.columncnctLcrActual = MyBase.Columns("cnctLcrActual")
            Me.columncnctCreditoActual = MyBase.Columns("cnctCreditoActual")
            Me.columncnctVtoLibranza = MyBase.Columns("cnctVtoLibranza")
            Me.columncnctVtoSeguro = MyBase.Columns("cnctVtoSeguro")
            Me.columncnctVtoLcr = MyBase.Columns("cnctVtoLcr")
            Me.columncnctViajante = MyBase.Columns("cnctViajante")
            Me.columncnctCtaCte = MyBase.Columns("cnctCtaCte")
            Me.columncnctInhibido = MyBase.Columns("cnctInhibido")
            Me.columncnctSujetoRetGan = MyBase.Columns("cnctSujetoRetGan")
            Me.columncnctSujetoPercepGan = MyBase.Columns("cnctSujetoPercepGan")
            Me.columncnctIngBrutos = MyBase.Columns("cnctIngBrutos")
            Me.columncnctAcRete = MyBase.Columns("cnctAcRete")
            Me.columncnctAsent = MyBase.Columns("cnctAsent")
            Me.columncnctCodigoHeredado = MyBase.Columns("cnctCodigoHeredado")
            Me.columncnctProveedorAsociado = MyBase.Columns("cnctProveedorAsociado")
            Me.columncnctCodigoCliente = MyBase.Columns("cnctCodigoCliente")
            Me.columncnctViajanteZona = MyBase.Columns("cnctViajanteZona")
            Me.columncnctViajanteSegmento = MyBase.Columns("cnctViajanteSegmento")
            Me.columncnctLcrBalance = MyBase.Columns("cnctLcrBalance")
            Me.columncnctImputacion = MyBase.Columns("cnctImputacion")
            Me.columncnctUsaPrinterFiscal = MyBase.Columns("cnctUsaPrinterFiscal")
        End Sub
        
    End Class
    
End Class
End Namespace
