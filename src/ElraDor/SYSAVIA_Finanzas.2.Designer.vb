Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class SYSAVIA_Finanzas
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDCliente = New Global.System.Data.DataColumn("IDCliente", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnCalle = New Global.System.Data.DataColumn("Calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalle)
            Me.columnNExterior = New Global.System.Data.DataColumn("NExterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNExterior)
            Me.columnNInterior = New Global.System.Data.DataColumn("NInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNInterior)
            Me.columnCodPostal = New Global.System.Data.DataColumn("CodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnCiudad = New Global.System.Data.DataColumn("Ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiudad)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTipoTercero = New Global.System.Data.DataColumn("TipoTercero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTercero)
            Me.columnPrecioLista = New Global.System.Data.DataColumn("PrecioLista", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioLista)
            Me.columnDescuentoDefault = New Global.System.Data.DataColumn("DescuentoDefault", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoDefault)
            Me.columnSubcuenta = New Global.System.Data.DataColumn("Subcuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnIDFiscal = New Global.System.Data.DataColumn("IDFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFiscal)
            Me.columnResidencia = New Global.System.Data.DataColumn("Residencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidencia)
            Me.columnNacionalidad = New Global.System.Data.DataColumn("Nacionalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacionalidad)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnSaldoInicial = New Global.System.Data.DataColumn("SaldoInicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoInicial)
            Me.columnFechaSaldo = New Global.System.Data.DataColumn("FechaSaldo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSaldo)
            Me.columnLimiteCredito = New Global.System.Data.DataColumn("LimiteCredito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteCredito)
            Me.columnGrupoComercial = New Global.System.Data.DataColumn("GrupoComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupoComercial)
            Me.columnPorcGanacia = New Global.System.Data.DataColumn("PorcGanacia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcGanacia)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnPass = New Global.System.Data.DataColumn("Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columnBanco1 = New Global.System.Data.DataColumn("Banco1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco1)
            Me.columnClabe1 = New Global.System.Data.DataColumn("Clabe1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabe1)
            Me.columnBanco2 = New Global.System.Data.DataColumn("Banco2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco2)
            Me.columnClabe2 = New Global.System.Data.DataColumn("Clabe2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabe2)
            Me.columnCuentaCliente = New Global.System.Data.DataColumn("CuentaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaCliente)
            Me.columnCuentaProveedor = New Global.System.Data.DataColumn("CuentaProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaProveedor)
            Me.columnCuentaOtros = New Global.System.Data.DataColumn("CuentaOtros", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaOtros)
            Me.columnValor1 = New Global.System.Data.DataColumn("Valor1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor1)
            Me.columnValor2 = New Global.System.Data.DataColumn("Valor2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor2)
            Me.columnValor3 = New Global.System.Data.DataColumn("Valor3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor3)
            Me.columnValor4 = New Global.System.Data.DataColumn("Valor4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor4)
            Me.columnValor5 = New Global.System.Data.DataColumn("Valor5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor5)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnNValor3 = New Global.System.Data.DataColumn("NValor3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnNValor4 = New Global.System.Data.DataColumn("NValor4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor4)
            Me.columnNValor5 = New Global.System.Data.DataColumn("NValor5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor5)
            Me.columnFecha1 = New Global.System.Data.DataColumn("Fecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn("Fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha2)
            Me.columnFecha3 = New Global.System.Data.DataColumn("Fecha3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha3)
            Me.columnBValor1 = New Global.System.Data.DataColumn("BValor1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor1)
            Me.columnBValor2 = New Global.System.Data.DataColumn("BValor2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor2)
            Me.columnBValor3 = New Global.System.Data.DataColumn("BValor3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor3)
            Me.columnBValor4 = New Global.System.Data.DataColumn("BValor4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor4)
            Me.columnBValor5 = New Global.System.Data.DataColumn("BValor5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor5)
            Me.columnValor6 = New Global.System.Data.DataColumn("Valor6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor6)
            Me.columnValor7 = New Global.System.Data.DataColumn("Valor7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor7)
            Me.columnValor8 = New Global.System.Data.DataColumn("Valor8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor8)
            Me.columnValor9 = New Global.System.Data.DataColumn("Valor9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor9)
            Me.columnValor10 = New Global.System.Data.DataColumn("Valor10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor10)
            Me.columnValor11 = New Global.System.Data.DataColumn("Valor11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor11)
            Me.columnValor12 = New Global.System.Data.DataColumn("Valor12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor12)
            Me.columnValor13 = New Global.System.Data.DataColumn("Valor13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor13)
            Me.columnValor14 = New Global.System.Data.DataColumn("Valor14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor14)
            Me.columnValor15 = New Global.System.Data.DataColumn("Valor15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor15)
            Me.columnValor16 = New Global.System.Data.DataColumn("Valor16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor16)
            Me.columnValor17 = New Global.System.Data.DataColumn("Valor17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor17)
            Me.columnValor18 = New Global.System.Data.DataColumn("Valor18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor18)
            Me.columnValor19 = New Global.System.Data.DataColumn("Valor19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor19)
            Me.columnValor20 = New Global.System.Data.DataColumn("Valor20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor20)
            Me.columnPF_Nombre = New Global.System.Data.DataColumn("PF_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF_Nombre)
            Me.columnPF_ApellidoPaterno = New Global.System.Data.DataColumn("PF_ApellidoPaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF_ApellidoPaterno)
            Me.columnPF_ApellidoMaterno = New Global.System.Data.DataColumn("PF_ApellidoMaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF_ApellidoMaterno)
            Me.columnDiasCredito = New Global.System.Data.DataColumn("DiasCredito", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasCredito)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCliente}, false))
            Me.columnIDCliente.AllowDBNull = false
            Me.columnIDCliente.Unique = true
            Me.columnIDCliente.DefaultValue = CType(System.Convert.ChangeType("-1", GetType(Long), Global.System.Globalization.CultureInfo.InvariantCulture),Long)
            Me.columnNombreCliente.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCalle.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnNExterior.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnNInterior.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCodPostal.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCiudad.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnEstado.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnPais.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnColonia.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnReferencia.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnRFC.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnTelefono.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnemail.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnTipoTercero.DefaultValue = CType(System.Convert.ChangeType("CLIENTE", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnSubcuenta.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnIDFiscal.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnResidencia.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnNacionalidad.DefaultValue = CType(System.Convert.ChangeType("NACIONAL", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnMunicipio.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnGrupoComercial.DefaultValue = CType(System.Convert.ChangeType("GENERAL", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCategoria1.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnPass.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnContacto.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnBanco1.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnClabe1.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnBanco2.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnClabe2.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCuentaCliente.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCuentaProveedor.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCuentaOtros.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor1.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor2.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor3.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor4.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor5.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor6.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor7.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor8.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor9.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor10.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor11.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor12.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor13.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor14.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor15.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor16.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor17.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor18.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor19.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnValor20.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnPF_Nombre.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnPF_ApellidoPaterno.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnPF_ApellidoMaterno.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
            Me.columnCreatedBy.DefaultValue = CType(System.Convert.ChangeType("", GetType(String), Global.System.Globalization.CultureInfo.InvariantCulture),String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientesRow() As ClientesRow2
            Return CType(Me.NewRow,ClientesRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientesRow2(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientesRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientesRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientesRowChanged(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientesRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientesRowChanging(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientesRowDeleted(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientesRowDeleting(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddClientesRow(ByVal e As ClientesRow2)
            Me.Rows.Add(e)
        End Sub
        
    End Class
    
End Class
End Namespace
