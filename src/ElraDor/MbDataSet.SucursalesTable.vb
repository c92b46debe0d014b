Namespace ElraDor
Partial Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SucursalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SucursalesRow)
        
        ''' <summary>
        ''' Each field caches one column of this table so typed access skips a name lookup. InitVars
        ''' binds them by column name.
        ''' </summary>
        Private columnNumSuc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound by InitVars to the column named "NombreSucursal". In both AddSucursalesRow
        ''' overloads its value sits at array index 1, the first entry that the caller supplies.
        ''' </summary>
        Private columnNombreSucursal As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnIDEmpresa As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Calle through Referencia are String columns at array indices 4 to 12, in the order their
        ''' fields are declared here. A Nothing argument for any of them is skipped by ItemArray,
        ''' just like the leading Nothing.
        ''' </summary>
        Private columnCalle As Global.System.Data.DataColumn
        
        Private columnNExterior As Global.System.Data.DataColumn
        
        Private columnNInterior As Global.System.Data.DataColumn
        
        Private columnColonia As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnCiudad As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Encargado1, Encargado2 and Encargado3 are three separate String columns at indices 13,
        ''' 14 and 15. Each one is filled from its own parameter, so a caller can leave any of them
        ''' at its NewRow default by passing Nothing.
        ''' </summary>
        Private columnEncargado1 As Global.System.Data.DataColumn
        
        Private columnEncargado2 As Global.System.Data.DataColumn
        
        Private columnEncargado3 As Global.System.Data.DataColumn
        
        Private columnNombreCorto As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CuentaAlmacen through CuentaDescuento occupy indices 17 to 21. A new column placed among
        ''' them would move NumSucStr off index 22, which the second overload relies on.
        ''' </summary>
        Private columnCuentaAlmacen As Global.System.Data.DataColumn
        
        Private columnCuentaCosto As Global.System.Data.DataColumn
        
        Private columnCuentaDepreciacion As Global.System.Data.DataColumn
        
        Private columnCuentaIngresos As Global.System.Data.DataColumn
        
        Private columnCuentaDescuento As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 22 in both overloads. The first overload takes it as an argument, and the second
        ''' passes Nothing, so this column keeps its NewRow value there.
        ''' </summary>
        Private columnNumSucStr As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnTelefonos As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NValor1 to NValor3 come in as Double parameters at indices 25 to 27. A Double can't be
        ''' Nothing, so these columns always receive a number through AddSucursalesRow, for example
        ''' 0 when the caller passes Nothing.
        ''' </summary>
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Valor1 to Valor3 are the String columns at indices 28 to 30, directly after the three
        ''' numeric NValor columns.
        ''' </summary>
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SAT_ClaveEnt is the last single column before the timetables, at index 31.
        ''' </summary>
        Private columnSAT_ClaveEnt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of 14 Date columns at indices 32 to 45. They alternate Entrada then Salida for
        ''' each name from Lunes to Domingo, so LunesSalida is 33 and DomingoSalida is 45.
        ''' </summary>
        Private columnLunesEntrada As Global.System.Data.DataColumn
        
        Private columnLunesSalida As Global.System.Data.DataColumn
        
        Private columnMartesEntrada As Global.System.Data.DataColumn
        
        Private columnMartesSalida As Global.System.Data.DataColumn
        
        Private columnMiercolesEntrada As Global.System.Data.DataColumn
        
        Private columnMiercolesSalida As Global.System.Data.DataColumn
        
        Private columnJuevesEntrada As Global.System.Data.DataColumn
        
        Private columnJuevesSalida As Global.System.Data.DataColumn
        
        Private columnViernesEntrada As Global.System.Data.DataColumn
        
        Private columnViernesSalida As Global.System.Data.DataColumn
        
        Private columnSabadoEntrada As Global.System.Data.DataColumn
        
        Private columnSabadoSalida As Global.System.Data.DataColumn
        
        Private columnDomingoEntrada As Global.System.Data.DataColumn
        
        Private columnDomingoSalida As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second set of weekly entry and exit times, laid out like the first. A third set with
        ''' suffix 2 follows.
        ''' </summary>
        Private columnLunesEntrada1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' In the second set, LunesEntrada1 is index 46 and this column is 47. The set ends with
        ''' DomingoSalida1 at 59.
        ''' </summary>
        Private columnLunesSalida1 As Global.System.Data.DataColumn
        
        Private columnMartesEntrada1 As Global.System.Data.DataColumn
        
        Private columnMartesSalida1 As Global.System.Data.DataColumn
        
        Private columnMiercolesEntrada1 As Global.System.Data.DataColumn
        
        Private columnMiercolesSalida1 As Global.System.Data.DataColumn
        
        Private columnJuevesEntrada1 As Global.System.Data.DataColumn
        
        Private columnJuevesSalida1 As Global.System.Data.DataColumn
        
        Private columnViernesEntrada1 As Global.System.Data.DataColumn
        
        Private columnViernesSalida1 As Global.System.Data.DataColumn
        
        Private columnSabadoEntrada1 As Global.System.Data.DataColumn
        
        Private columnSabadoSalida1 As Global.System.Data.DataColumn
        
        Private columnDomingoEntrada1 As Global.System.Data.DataColumn
        
        Private columnDomingoSalida1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The third set starts here at index 60 and ends with DomingoSalida2 at 73. Any Date
        ''' argument passed as Nothing in these 42 slots is stored as Date.MinValue, not skipped.
        ''' </summary>
        Private columnLunesEntrada2 As Global.System.Data.DataColumn
        
        Private columnLunesSalida2 As Global.System.Data.DataColumn
        
        Private columnMartesEntrada2 As Global.System.Data.DataColumn
        
        Private columnMartesSalida2 As Global.System.Data.DataColumn
        
        Private columnMiercolesEntrada2 As Global.System.Data.DataColumn
        
        Private columnMiercolesSalida2 As Global.System.Data.DataColumn
        
        Private columnJuevesEntrada2 As Global.System.Data.DataColumn
        
        Private columnJuevesSalida2 As Global.System.Data.DataColumn
        
        Private columnViernesEntrada2 As Global.System.Data.DataColumn
        
        Private columnViernesSalida2 As Global.System.Data.DataColumn
        
        Private columnSabadoEntrada2 As Global.System.Data.DataColumn
        
        Private columnSabadoSalida2 As Global.System.Data.DataColumn
        
        Private columnDomingoEntrada2 As Global.System.Data.DataColumn
        
        Private columnDomingoSalida2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SerieCFDI, at index 74, is the first column after the three timetable sets.
        ''' </summary>
        Private columnSerieCFDI As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ImpuestoHospedaje is a Double at index 75.
        ''' </summary>
        Private columnImpuestoHospedaje As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DiferenciaHoras is taken as an Integer at index 76, so a caller that passes Nothing
        ''' stores 0 rather than leaving the column unset.
        ''' </summary>
        Private columnDiferenciaHoras As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NumSucCEDIS is an Integer at index 77. Like every Integer argument here, it can't be
        ''' left DBNull through AddSucursalesRow.
        ''' </summary>
        Private columnNumSucCEDIS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MontoMaximoRequisiciones is a Double at index 78.
        ''' </summary>
        Private columnMontoMaximoRequisiciones As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PrecioListaBase is passed as an Integer at index 79. A value that doesn't fit the
        ''' column's type makes the ItemArray assignment throw.
        ''' </summary>
        Private columnPrecioListaBase As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TasaIVA is a Double at index 80.
        ''' </summary>
        Private columnTasaIVA As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SAT_IDColonia through SAT_IDEstado are the four trailing String columns, at indices 81
        ''' to 84.
        ''' </summary>
        Private columnSAT_IDColonia As Global.System.Data.DataColumn
        
        Private columnSAT_IDLocalidad As Global.System.Data.DataColumn
        
        Private columnSAT_IDMunicipio As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SAT_IDEstado is the last column and array index 84. A column appended after it needs a
        ''' matching entry at the end of both overloads' arrays and a new line at the end of
        ''' InitVars.
        ''' </summary>
        Private columnSAT_IDEstado As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Adds a fully populated branch row and returns it. Value-type arguments are always
        ''' stored. A Date passed as Nothing becomes Date.MinValue, and a Double or Integer becomes
        ''' 0, so none of those columns can be left DBNull through this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSucursalesRow(ByVal NombreSucursal As String, ByVal Estado As String, ByVal IDEmpresa As String, ByVal Calle As String, ByVal NExterior As String, ByVal NInterior As String, ByVal Colonia As String, ByVal CP As String, ByVal Ciudad As String, ByVal Municipio As String, ByVal Pais As String, ByVal Referencia As String, ByVal Encargado1 As String, ByVal Encargado2 As String, ByVal Encargado3 As String, ByVal NombreCorto As String, ByVal CuentaAlmacen As String, ByVal CuentaCosto As String, ByVal CuentaDepreciacion As String, ByVal CuentaIngresos As String, ByVal CuentaDescuento As String, ByVal NumSucStr As String, ByVal email As String, ByVal Telefonos As String, ByVal NValor1 As Double, ByVal NValor2 As Double, ByVal NValor3 As Double, ByVal Valor1 As String, ByVal Valor2 As String, ByVal Valor3 As String, ByVal SAT_ClaveEnt As String, ByVal LunesEntrada As Date, ByVal LunesSalida As Date, ByVal MartesEntrada As Date, ByVal MartesSalida As Date, ByVal MiercolesEntrada As Date, ByVal MiercolesSalida As Date, ByVal JuevesEntrada As Date, ByVal JuevesSalida As Date, ByVal ViernesEntrada As Date, ByVal ViernesSalida As Date, ByVal SabadoEntrada As Date, ByVal SabadoSalida As Date, ByVal DomingoEntrada As Date, ByVal DomingoSalida As Date, ByVal LunesEntrada1 As Date, ByVal LunesSalida1 As Date, ByVal MartesEntrada1 As Date, ByVal MartesSalida1 As Date, ByVal MiercolesEntrada1 As Date, ByVal MiercolesSalida1 As Date, ByVal JuevesEntrada1 As Date, ByVal JuevesSalida1 As Date, ByVal ViernesEntrada1 As Date, ByVal ViernesSalida1 As Date, ByVal SabadoEntrada1 As Date, ByVal SabadoSalida1 As Date, ByVal DomingoEntrada1 As Date, ByVal DomingoSalida1 As Date, ByVal LunesEntrada2 As Date, ByVal LunesSalida2 As Date, ByVal MartesEntrada2 As Date, ByVal MartesSalida2 As Date, ByVal MiercolesEntrada2 As Date, ByVal MiercolesSalida2 As Date, ByVal JuevesEntrada2 As Date, ByVal JuevesSalida2 As Date, ByVal ViernesEntrada2 As Date, ByVal ViernesSalida2 As Date, ByVal SabadoEntrada2 As Date, ByVal SabadoSalida2 As Date, ByVal DomingoEntrada2 As Date, ByVal DomingoSalida2 As Date, ByVal SerieCFDI As String, ByVal ImpuestoHospedaje As Double, ByVal DiferenciaHoras As Integer, ByVal NumSucCEDIS As Integer, ByVal MontoMaximoRequisiciones As Double, ByVal PrecioListaBase As Integer, ByVal TasaIVA As Double, ByVal SAT_IDColonia As String, ByVal SAT_IDLocalidad As String, ByVal SAT_IDMunicipio As String, ByVal SAT_IDEstado As String) As SucursalesRow
            ' NewRow fills the row with the table's defaults but does not attach it. Until
            ' Rows.Add runs, a failure leaves the table unchanged.
            Dim rowSucursalesRow As SucursalesRow = CType(Me.NewRow,SucursalesRow)
            ' Entries must follow the table's column order exactly: 85 values, NumSuc first and
            ' SAT_IDEstado last. The leading Nothing is skipped by ItemArray, so NumSuc keeps
            ' whatever NewRow gave it.
            Dim columnValuesArray() As Object = New Object() {Nothing, NombreSucursal, Estado, IDEmpresa, Calle, NExterior, NInterior, Colonia, CP, Ciudad, Municipio, Pais, Referencia, Encargado1, Encargado2, Encargado3, NombreCorto, CuentaAlmacen, CuentaCosto, CuentaDepreciacion, CuentaIngresos, CuentaDescuento, NumSucStr, email, Telefonos, NValor1, NValor2, NValor3, Valor1, Valor2, Valor3, SAT_ClaveEnt, LunesEntrada, LunesSalida, MartesEntrada, MartesSalida, MiercolesEntrada, MiercolesSalida, JuevesEntrada, JuevesSalida, ViernesEntrada, ViernesSalida, SabadoEntrada, SabadoSalida, DomingoEntrada, DomingoSalida, LunesEntrada1, LunesSalida1, MartesEntrada1, MartesSalida1, MiercolesEntrada1, MiercolesSalida1, JuevesEntrada1, JuevesSalida1, ViernesEntrada1, ViernesSalida1, SabadoEntrada1, SabadoSalida1, DomingoEntrada1, DomingoSalida1, LunesEntrada2, LunesSalida2, MartesEntrada2, MartesSalida2, MiercolesEntrada2, MiercolesSalida2, JuevesEntrada2, JuevesSalida2, ViernesEntrada2, ViernesSalida2, SabadoEntrada2, SabadoSalida2, DomingoEntrada2, DomingoSalida2, SerieCFDI, ImpuestoHospedaje, DiferenciaHoras, NumSucCEDIS, MontoMaximoRequisiciones, PrecioListaBase, TasaIVA, SAT_IDColonia, SAT_IDLocalidad, SAT_IDMunicipio, SAT_IDEstado}
            ' Throws if an entry cannot be stored in its column's type, or if the array has more
            ' entries than the table has columns.
            rowSucursalesRow.ItemArray = columnValuesArray
            ' Constraints are checked here. A duplicate primary key or any other violated
            ' constraint throws, and the row is not added.
            Me.Rows.Add(rowSucursalesRow)
            ' Returns the row now attached to Rows. No argument sets NumSuc, so the caller reads
            ' its value from this row, whatever NewRow put there.
            Return rowSucursalesRow
        End Function
        
        ''' <summary>
        ''' Same as the overload above but without NumSucStr. That column is passed as Nothing, so
        ''' it keeps its NewRow value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSucursalesRow(ByVal NombreSucursal As String, ByVal Estado As String, ByVal IDEmpresa As String, ByVal Calle As String, ByVal NExterior As String, ByVal NInterior As String, ByVal Colonia As String, ByVal CP As String, ByVal Ciudad As String, ByVal Municipio As String, ByVal Pais As String, ByVal Referencia As String, ByVal Encargado1 As String, ByVal Encargado2 As String, ByVal Encargado3 As String, ByVal NombreCorto As String, ByVal CuentaAlmacen As String, ByVal CuentaCosto As String, ByVal CuentaDepreciacion As String, ByVal CuentaIngresos As String, ByVal CuentaDescuento As String, ByVal email As String, ByVal Telefonos As String, ByVal NValor1 As Double, ByVal NValor2 As Double, ByVal NValor3 As Double, ByVal Valor1 As String, ByVal Valor2 As String, ByVal Valor3 As String, ByVal SAT_ClaveEnt As String, ByVal LunesEntrada As Date, ByVal LunesSalida As Date, ByVal MartesEntrada As Date, ByVal MartesSalida As Date, ByVal MiercolesEntrada As Date, ByVal MiercolesSalida As Date, ByVal JuevesEntrada As Date, ByVal JuevesSalida As Date, ByVal ViernesEntrada As Date, ByVal ViernesSalida As Date, ByVal SabadoEntrada As Date, ByVal SabadoSalida As Date, ByVal DomingoEntrada As Date, ByVal DomingoSalida As Date, ByVal LunesEntrada1 As Date, ByVal LunesSalida1 As Date, ByVal MartesEntrada1 As Date, ByVal MartesSalida1 As Date, ByVal MiercolesEntrada1 As Date, ByVal MiercolesSalida1 As Date, ByVal JuevesEntrada1 As Date, ByVal JuevesSalida1 As Date, ByVal ViernesEntrada1 As Date, ByVal ViernesSalida1 As Date, ByVal SabadoEntrada1 As Date, ByVal SabadoSalida1 As Date, ByVal DomingoEntrada1 As Date, ByVal DomingoSalida1 As Date, ByVal LunesEntrada2 As Date, ByVal LunesSalida2 As Date, ByVal MartesEntrada2 As Date, ByVal MartesSalida2 As Date, ByVal MiercolesEntrada2 As Date, ByVal MiercolesSalida2 As Date, ByVal JuevesEntrada2 As Date, ByVal JuevesSalida2 As Date, ByVal ViernesEntrada2 As Date, ByVal ViernesSalida2 As Date, ByVal SabadoEntrada2 As Date, ByVal SabadoSalida2 As Date, ByVal DomingoEntrada2 As Date, ByVal DomingoSalida2 As Date, ByVal SerieCFDI As String, ByVal ImpuestoHospedaje As Double, ByVal DiferenciaHoras As Integer, ByVal NumSucCEDIS As Integer, ByVal MontoMaximoRequisiciones As Double, ByVal PrecioListaBase As Integer, ByVal TasaIVA As Double, ByVal SAT_IDColonia As String, ByVal SAT_IDLocalidad As String, ByVal SAT_IDMunicipio As String, ByVal SAT_IDEstado As String) As SucursalesRow
            ' Same detached-row step as the first overload. The row exists but belongs to no
            ' collection until Rows.Add below succeeds.
            Dim rowSucursalesRow As SucursalesRow = CType(Me.NewRow,SucursalesRow)
            ' Index 22 is NumSucStr. Moving any entry here shifts every later value into the wrong
            ' column.
            Dim columnValuesArray() As Object = New Object() {Nothing, NombreSucursal, Estado, IDEmpresa, Calle, NExterior, NInterior, Colonia, CP, Ciudad, Municipio, Pais, Referencia, Encargado1, Encargado2, Encargado3, NombreCorto, CuentaAlmacen, CuentaCosto, CuentaDepreciacion, CuentaIngresos, CuentaDescuento, Nothing, email, Telefonos, NValor1, NValor2, NValor3, Valor1, Valor2, Valor3, SAT_ClaveEnt, LunesEntrada, LunesSalida, MartesEntrada, MartesSalida, MiercolesEntrada, MiercolesSalida, JuevesEntrada, JuevesSalida, ViernesEntrada, ViernesSalida, SabadoEntrada, SabadoSalida, DomingoEntrada, DomingoSalida, LunesEntrada1, LunesSalida1, MartesEntrada1, MartesSalida1, MiercolesEntrada1, MiercolesSalida1, JuevesEntrada1, JuevesSalida1, ViernesEntrada1, ViernesSalida1, SabadoEntrada1, SabadoSalida1, DomingoEntrada1, DomingoSalida1, LunesEntrada2, LunesSalida2, MartesEntrada2, MartesSalida2, MiercolesEntrada2, MiercolesSalida2, JuevesEntrada2, JuevesSalida2, ViernesEntrada2, ViernesSalida2, SabadoEntrada2, SabadoSalida2, DomingoEntrada2, DomingoSalida2, SerieCFDI, ImpuestoHospedaje, DiferenciaHoras, NumSucCEDIS, MontoMaximoRequisiciones, PrecioListaBase, TasaIVA, SAT_IDColonia, SAT_IDLocalidad, SAT_IDMunicipio, SAT_IDEstado}
            ' Both Nothing entries, at index 0 and index 22, are skipped, and so is any String
            ' argument passed as Nothing. Each of those columns keeps what NewRow gave it, its
            ' DefaultValue or DBNull, instead of being overwritten.
            rowSucursalesRow.ItemArray = columnValuesArray
            ' If this throws, the row was never attached, so the caller has nothing to undo. The
            ' exception reaches the caller before the Return below runs.
            Me.Rows.Add(rowSucursalesRow)
            ' Hands back the attached row, so the caller can read the NumSuc and NumSucStr values
            ' that came from NewRow.
            Return rowSucursalesRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key and returns Nothing when no row matches. Rows.Find throws
        ''' if the table has no primary key. It also needs exactly one key value, so the key must be
        ''' a single column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByNumSuc(ByVal NumSuc As Integer) As SucursalesRow
            ' The Integer is boxed into a one-element key array, and Find matches it against the
            ' key column through the table's key index, not by scanning rows. For example,
            ' FindByNumSuc(7) returns the row whose NumSuc is 7, or Nothing when none matches, and
            ' CType passes that Nothing through unchanged.
            Return CType(Me.Rows.Find(New Object() {NumSuc}),SucursalesRow)
        End Function
        
        ''' <summary>
        ''' Keeps the base signature, so callers get a DataTable reference. They must cast it to
        ''' SucursalesDataTable to use the typed members, which work on the result because InitVars
        ''' has already run on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema without rows into an instance made by CreateInstance.
            ' This cast holds only while CreateInstance returns this type.
            Dim cln As SucursalesDataTable = CType(MyBase.Clone,SucursalesDataTable)
            ' The clone's cached column fields must point at its own columns, not at the source
            ' table's. InitVars rebinds them by name.
            cln.InitVars
            ' The clone comes back with its schema and rebound fields but no rows. Callers must
            ' fill it themselves.
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps base-class copies typed. A subclass of SucursalesDataTable needs its own override
        ''' here, or Clone would produce a SucursalesDataTable instead of the subclass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs a new empty table of this type, as in
            ' Clone.
            Return New SucursalesDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name. Looking up an unknown name returns Nothing. A
        ''' renamed or removed column therefore leaves its field Nothing here, and nothing fails
        ''' until that field is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' NumSuc is the column FindByNumSuc searches through the primary key. InitVars has to
            ' run after the columns exist, or every field below, this one included, stays Nothing.
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnNombreSucursal = MyBase.Columns("NombreSucursal")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnIDEmpresa = MyBase.Columns("IDEmpresa")
            Me.columnCalle = MyBase.Columns("Calle")
            Me.columnNExterior = MyBase.Columns("NExterior")
            Me.columnNInterior = MyBase.Columns("NInterior")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnCiudad = MyBase.Columns("Ciudad")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnEncargado1 = MyBase.Columns("Encargado1")
            Me.columnEncargado2 = MyBase.Columns("Encargado2")
            Me.columnEncargado3 = MyBase.Columns("Encargado3")
            Me.columnNombreCorto = MyBase.Columns("NombreCorto")
            Me.columnCuentaAlmacen = MyBase.Columns("CuentaAlmacen")
            Me.columnCuentaCosto = MyBase.Columns("CuentaCosto")
            Me.columnCuentaDepreciacion = MyBase.Columns("CuentaDepreciacion")
            Me.columnCuentaIngresos = MyBase.Columns("CuentaIngresos")
            Me.columnCuentaDescuento = MyBase.Columns("CuentaDescuento")
            ' Index 22 of the add arrays. If a schema drops this column, this field becomes
            ' Nothing, while the add arrays would still have 85 entries for fewer columns, and
            ' ItemArray would then throw.
            Me.columnNumSucStr = MyBase.Columns("NumSucStr")
            ' The name here is lower-case "email". DataColumnCollection looks for an exact-case
            ' match first and then a unique case-insensitive one, so a column that differs only in
            ' case still binds.
            Me.columnemail = MyBase.Columns("email")
            Me.columnTelefonos = MyBase.Columns("Telefonos")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnValor1 = MyBase.Columns("Valor1")
            Me.columnValor2 = MyBase.Columns("Valor2")
            Me.columnValor3 = MyBase.Columns("Valor3")
            Me.columnSAT_ClaveEnt = MyBase.Columns("SAT_ClaveEnt")
            ' The first timetable set binds here, in the same Lunes-to-Domingo order, each Entrada
            ' before its Salida, used for indices 32 to 45.
            Me.columnLunesEntrada = MyBase.Columns("LunesEntrada")
            Me.columnLunesSalida = MyBase.Columns("LunesSalida")
            Me.columnMartesEntrada = MyBase.Columns("MartesEntrada")
            Me.columnMartesSalida = MyBase.Columns("MartesSalida")
            Me.columnMiercolesEntrada = MyBase.Columns("MiercolesEntrada")
            Me.columnMiercolesSalida = MyBase.Columns("MiercolesSalida")
            Me.columnJuevesEntrada = MyBase.Columns("JuevesEntrada")
            Me.columnJuevesSalida = MyBase.Columns("JuevesSalida")
            Me.columnViernesEntrada = MyBase.Columns("ViernesEntrada")
            Me.columnViernesSalida = MyBase.Columns("ViernesSalida")
            Me.columnSabadoEntrada = MyBase.Columns("SabadoEntrada")
            Me.columnSabadoSalida = MyBase.Columns("SabadoSalida")
            Me.columnDomingoEntrada = MyBase.Columns("DomingoEntrada")
            Me.columnDomingoSalida = MyBase.Columns("DomingoSalida")
            ' Second set with suffix 1. Each name must carry the suffix exactly, or the field
            ' stays Nothing even though a column from the first set exists.
            Me.columnLunesEntrada1 = MyBase.Columns("LunesEntrada1")
            Me.columnLunesSalida1 = MyBase.Columns("LunesSalida1")
            Me.columnMartesEntrada1 = MyBase.Columns("MartesEntrada1")
            Me.columnMartesSalida1 = MyBase.Columns("MartesSalida1")
            Me.columnMiercolesEntrada1 = MyBase.Columns("MiercolesEntrada1")
            Me.columnMiercolesSalida1 = MyBase.Columns("MiercolesSalida1")
            Me.columnJuevesEntrada1 = MyBase.Columns("JuevesEntrada1")
            Me.columnJuevesSalida1 = MyBase.Columns("JuevesSalida1")
            Me.columnViernesEntrada1 = MyBase.Columns("ViernesEntrada1")
            Me.columnViernesSalida1 = MyBase.Columns("ViernesSalida1")
            Me.columnSabadoEntrada1 = MyBase.Columns("SabadoEntrada1")
            Me.columnSabadoSalida1 = MyBase.Columns("SabadoSalida1")
            Me.columnDomingoEntrada1 = MyBase.Columns("DomingoEntrada1")
            Me.columnDomingoSalida1 = MyBase.Columns("DomingoSalida1")
            ' Third set with suffix 2, paired with indices 60 to 73 of the add arrays.
            Me.columnLunesEntrada2 = MyBase.Columns("LunesEntrada2")
            Me.columnLunesSalida2 = MyBase.Columns("LunesSalida2")
            Me.columnMartesEntrada2 = MyBase.Columns("MartesEntrada2")
            Me.columnMartesSalida2 = MyBase.Columns("MartesSalida2")
            Me.columnMiercolesEntrada2 = MyBase.Columns("MiercolesEntrada2")
            Me.columnMiercolesSalida2 = MyBase.Columns("MiercolesSalida2")
            Me.columnJuevesEntrada2 = MyBase.Columns("JuevesEntrada2")
            Me.columnJuevesSalida2 = MyBase.Columns("JuevesSalida2")
            Me.columnViernesEntrada2 = MyBase.Columns("ViernesEntrada2")
            Me.columnViernesSalida2 = MyBase.Columns("ViernesSalida2")
            Me.columnSabadoEntrada2 = MyBase.Columns("SabadoEntrada2")
            Me.columnSabadoSalida2 = MyBase.Columns("SabadoSalida2")
            Me.columnDomingoEntrada2 = MyBase.Columns("DomingoEntrada2")
            Me.columnDomingoSalida2 = MyBase.Columns("DomingoSalida2")
            ' Binding order here doesn't matter, because each field is looked up by name. The add
            ' arrays, by contrast, depend on column position.
            Me.columnSerieCFDI = MyBase.Columns("SerieCFDI")
            Me.columnImpuestoHospedaje = MyBase.Columns("ImpuestoHospedaje")
            Me.columnDiferenciaHoras = MyBase.Columns("DiferenciaHoras")
            ' NumSucCEDIS binds by name like the rest. Nothing in InitVars checks the column's
            ' type, so an Integer field can end up bound to a column of some other type.
            Me.columnNumSucCEDIS = MyBase.Columns("NumSucCEDIS")
            Me.columnMontoMaximoRequisiciones = MyBase.Columns("MontoMaximoRequisiciones")
            Me.columnPrecioListaBase = MyBase.Columns("PrecioListaBase")
            Me.columnTasaIVA = MyBase.Columns("TasaIVA")
            Me.columnSAT_IDColonia = MyBase.Columns("SAT_IDColonia")
            Me.columnSAT_IDLocalidad = MyBase.Columns("SAT_IDLocalidad")
            Me.columnSAT_IDMunicipio = MyBase.Columns("SAT_IDMunicipio")
            ' Last binding. InitVars checks nothing after it, so a missing SAT_IDEstado column
            ' shows up only later, as a null reference when this field is used.
            Me.columnSAT_IDEstado = MyBase.Columns("SAT_IDEstado")
        End Sub
        
    End Class
    
End Class
End Namespace
