Namespace ElraDor
Partial Public Class DSFarm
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
        
        Private columnSAT_UsoCFDI As Global.System.Data.DataColumn
        
        Private columnSAT_FormaPago As Global.System.Data.DataColumn
        
        Private columnSAT_MetodoPago As Global.System.Data.DataColumn
        
        Private columnRegimenFiscalReceptor As Global.System.Data.DataColumn
        
        Private columnHuellaURU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PF_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPF_Nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PF_ApellidoPaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPF_ApellidoPaterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PF_ApellidoMaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPF_ApellidoMaterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DiasCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreatedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SAT_UsoCFDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_UsoCFDI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SAT_FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_FormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SAT_MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_MetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RegimenFiscalReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenFiscalReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HuellaURUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuellaURU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientesRow2
            Get
                Return CType(Me.Rows(index),ClientesRow2)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As ClientesRowChangeEventHandler2
        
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
                    ByVal FechaSaldo As Date,  _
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
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal Fecha3 As Date,  _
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
                    ByVal CreatedTime As Date,  _
                    ByVal SAT_UsoCFDI As String,  _
                    ByVal SAT_FormaPago As String,  _
                    ByVal SAT_MetodoPago As String,  _
                    ByVal RegimenFiscalReceptor As String,  _
                    ByVal HuellaURU As String) As ClientesRow2
            Dim rowClientesRow As ClientesRow2 = CType(Me.NewRow,ClientesRow2)
            Dim columnValuesArray() As Object = New Object() {Nothing, NombreCliente, Calle, NExterior, NInterior, CodPostal, Ciudad, Estado, Pais, Colonia, Referencia, RFC, Telefono, email, Tipo, TipoTercero, PrecioLista, DescuentoDefault, Subcuenta, IDFiscal, Residencia, Nacionalidad, Municipio, SaldoInicial, FechaSaldo, LimiteCredito, GrupoComercial, PorcGanacia, Categoria1, NValor1, Pass, Contacto, Banco1, Clabe1, Banco2, Clabe2, CuentaCliente, CuentaProveedor, CuentaOtros, Valor1, Valor2, Valor3, Valor4, Valor5, NValor2, NValor3, NValor4, NValor5, Fecha1, Fecha2, Fecha3, BValor1, BValor2, BValor3, BValor4, BValor5, Valor6, Valor7, Valor8, Valor9, Valor10, Valor11, Valor12, Valor13, Valor14, Valor15, Valor16, Valor17, Valor18, Valor19, Valor20, PF_Nombre, PF_ApellidoPaterno, PF_ApellidoMaterno, DiasCredito, CreatedBy, CreatedTime, SAT_UsoCFDI, SAT_FormaPago, SAT_MetodoPago, RegimenFiscalReceptor, HuellaURU}
            rowClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientesRow)
            Return rowClientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDCliente(ByVal IDCliente As Integer) As ClientesRow2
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
            Me.columnSAT_UsoCFDI = MyBase.Columns("SAT_UsoCFDI")
            Me.columnSAT_FormaPago = MyBase.Columns("SAT_FormaPago")
            Me.columnSAT_MetodoPago = MyBase.Columns("SAT_MetodoPago")
            Me.columnRegimenFiscalReceptor = MyBase.Columns("RegimenFiscalReceptor")
            Me.columnHuellaURU = MyBase.Columns("HuellaURU")
            Me.columnxhaNome = MyBase.Columns("xhaNome")
            Me.columniCodLoc = MyBase.Columns("iCodLoc")
            Me.columnxhLabelCta = MyBase.Columns("xhLabelCta")
            Me.columnnPrecio = MyBase.Columns("nPrecio")
            Me.columnnPrecio2 = MyBase.Columns("nPrecio2")
            Me.columnxhaCalleFisc = MyBase.Columns("xhaCalleFisc")
            Me.columnxhaNumExtFisc = MyBase.Columns("xhaNumExtFisc")
            Me.columnxhaNumIntFisc = MyBase.Columns("xhaNumIntFisc")
            Me.columnxhaColoniaFisc = MyBase.Columns("xhaColoniaFisc")
            Me.columnxhaLocalidadFisc = MyBase.Columns("xhaLocalidadFisc")
            Me.columnnLimiteCredito = MyBase.Columns("nLimiteCredito")
            Me.columnultimavisita = MyBase.Columns("ultimavisita")
            Me.columnbanktype = MyBase.Columns("banktype")
            Me.columnbankref = MyBase.Columns("bankref")
            Me.columnSaldoPesos = MyBase.Columns("SaldoPesos")
            Me.columnxhaPais = MyBase.Columns("xhaPais")
            Me.columnSaldoDolares = MyBase.Columns("SaldoDolares")
            Me.columnxhaCURP = MyBase.Columns("xhaCURP")
            Me.columnmEmail2 = MyBase.Columns("mEmail2")
            Me.columnxhaBanco4 = MyBase.Columns("xhaBanco4")
            Me.columnxhaCtaBanco4 = MyBase.Columns("xhaCtaBanco4")
            Me.columnxhaSucursalBanco4 = MyBase.Columns("xhaSucursalBanco4")
            Me.columnxhaClabe4 = MyBase.Columns("xhaClabe4")
            Me.columnxhaBanco3 = MyBase.Columns("xhaBanco3")
            Me.columnxhaCtaBanco3 = MyBase.Columns("xhaCtaBanco3")
            Me.columnxhaSucursalBanco3 = MyBase.Columns("xhaSucursalBanco3")
            Me.columnxhaClabe3 = MyBase.Columns("xhaClabe3")
            Me.columnxhaPersonaRelacionada = MyBase.Columns("xhaPersonaRelacionada")
            Me.columnxhaNoProveedor = MyBase.Columns("xhaNoProveedor")
            Me.columnxhaGiro = MyBase.Columns("xhaGiro")
            Me.columnPlazoCredito = MyBase.Columns("PlazoCredito")
            Me.columniDiaEntrega = MyBase.Columns("iDiaEntrega")
            Me.columnnMontoPorDefecto = MyBase.Columns("nMontoPorDefecto")
            Me.columnNDescuentoPP = MyBase.Columns("NDescuentoPP")
            Me.columnmFechaModifCred = MyBase.Columns("mFechaModifCred")
            Me.columnCumple = MyBase.Columns("Cumple")
            Me.columnxhaUltimaCompra = MyBase.Columns("xhaUltimaCompra")
            Me.columnbactive = MyBase.Columns("bactive")
            Me.columnbcliente = MyBase.Columns("bcliente")
            Me.columnbproveed = MyBase.Columns("bproveed")
            Me.columnbagente = MyBase.Columns("bagente")
            Me.columnbempleado = MyBase.Columns("bempleado")
            Me.columnxhaEMailFact = MyBase.Columns("xhaEMailFact")
            Me.columnxhaSerialCertDigital = MyBase.Columns("xhaSerialCertDigital")
            Me.columnxhaArchivoCerCSD = MyBase.Columns("xhaArchivoCerCSD")
            Me.columnxhaArchivoKeyCSD = MyBase.Columns("xhaArchivoKeyCSD")
            Me.columnxhaClaveKeyCSD = MyBase.Columns("xhaClaveKeyCSD")
        End Sub
        
    End Class
    
End Class
End Namespace
