Namespace ElraDor
Partial Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelacionesRow)
        
        ''' <summary>
        ''' These fields stay Nothing until InitVars runs. Each Column property below returns its
        ''' field as it stands at that moment.
        ''' </summary>
        Private columnIDCheque As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Fecha field is bound by InitVars. AddRelacionesRow writes it at slot 1 as a Date, so
        ''' that method stores a value there on every call and never leaves the default.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnBeneficiario As Global.System.Data.DataColumn
        
        Private columnCuentaBancaria As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnNumeroCheque As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IDDocumento takes slot 8 in AddRelacionesRow as an Integer. A caller passing 0 stores 0,
        ''' because only a Nothing array slot is skipped, and a boxed 0 is not Nothing.
        ''' </summary>
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnFechaAutorizado As Global.System.Data.DataColumn
        
        Private columnFechaFirmado As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnFechaCobrado As Global.System.Data.DataColumn
        
        Private columnConcepto As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnPolNum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NoContabilizado sits at slot 23 as a Boolean. AddRelacionesRow therefore stores False
        ''' explicitly when the caller passes False, rather than keeping a column default.
        ''' </summary>
        Private columnNoContabilizado As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnParcialidad As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnAutorizadoPor As Global.System.Data.DataColumn
        
        Private columnFirmadoPor As Global.System.Data.DataColumn
        
        Private columnBancoDestino As Global.System.Data.DataColumn
        
        Private columnCuentaBancariaDestino As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IDChequeConcentradora, slot 33, is stored as the Integer given. AddRelacionesRow links
        ''' it to no other row itself; any constraint on it is checked only when Rows.Add runs.
        ''' </summary>
        Private columnIDChequeConcentradora As Global.System.Data.DataColumn
        
        Private columnIDDocumentoBach As Global.System.Data.DataColumn
        
        Private columnTC_Nombre As Global.System.Data.DataColumn
        
        Private columnTC_Banco As Global.System.Data.DataColumn
        
        Private columnTC_Numero As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TC_CCV takes slot 38 as a String. If the caller passes Nothing, it keeps the value
        ''' NewRow gave it.
        ''' </summary>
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
        
        ''' <summary>
        ''' PesosRecibidos through EURORecibidos fill slots 54 to 57 as Doubles. Nothing here
        ''' derives them from Importe or TipoCambio; each is stored exactly as passed.
        ''' </summary>
        Private columnPesosRecibidos As Global.System.Data.DataColumn
        
        Private columnUSDRecibidos As Global.System.Data.DataColumn
        
        Private columnCADRecibidos As Global.System.Data.DataColumn
        
        Private columnEURORecibidos As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UUIDSAT, slot 58, is the first of the strings from slot 58 to 70, apart from
        ''' FechaTimbrado at 60. Each of them keeps its default when passed as Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' IDMonedero takes slot 71 as an Integer.
        ''' </summary>
        Private columnIDMonedero As Global.System.Data.DataColumn
        
        Private columnNombreMovimiento As Global.System.Data.DataColumn
        
        Private columnDebe As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Haber fills slot 74, the last and highest index in AddRelacionesRow's seventy-five-slot
        ''' array.
        ''' </summary>
        Private columnHaber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns the bound column, or Nothing if InitVars has not run or found no column of this
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SPEI_TipoCadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEI_TipoCadena
            End Get
        End Property
        
        ''' <summary>
        ''' As with SPEI_TipoCadenaColumn, the getter does no lookup. A column added to Columns
        ''' after InitVars ran stays invisible here until InitVars runs again.
        ''' </summary>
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
        Public ReadOnly Property NombreMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreMovimiento
            End Get
        End Property
        
        ''' <summary>
        ''' DebeColumn and HaberColumn return the DataColumn objects, not row values. Read a value
        ''' with row(table.DebeColumn), or use the column in a DataView filter or an expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HaberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaber
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids. The property itself stays
        ''' callable from code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                ' this can be higher than the number of rows a grid shows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default lets callers index the table directly; for example, table(0) is the first row in
        ''' Rows order, whatever its RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RelacionesRow
            Get
                ' The index must run from 0 to Count - 1; any other value throws.
                Return CType(Me.Rows(index),RelacionesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows hides the DataTable event of the same name. A handler attached through a
        ''' DataTable-typed reference subscribes to the base event, not to this one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As RelacionesRowChangeEventHandler
        
        ''' <summary>
        ''' RowChanged, RowDeleting and RowDeleted shadow the DataTable events as RowChanging does.
        ''' A handler must subscribe through a RelacionesDataTable-typed reference to reach these
        ''' typed events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As RelacionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As RelacionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As RelacionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub RemoveRow(ByVal row As RelacionesRow)
            ' Remove deletes the row and accepts the change at once, leaving it Detached. No
            ' Deleted row remains for a later database update to send. A Nothing row, or a row
            ' from another table, throws.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Dates, numbers and flags are value types here, so this method cannot store DBNull in
        ''' those columns. A caller that needs a null there must set it on the returned row. A
        ''' string passed as Nothing leaves its column at the default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddRelacionesRow( _
                    ByVal Fecha As Date,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Importe As Double,  _
                    ByVal Beneficiario As String,  _
                    ByVal CuentaBancaria As String,  _
                    ByVal TipoMovimiento As Integer,  _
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
                    ByVal FechaCobrado As Date,  _
                    ByVal Concepto As String,  _
                    ByVal Estado As Integer,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Moneda As String,  _
                    ByVal PolNum As String,  _
                    ByVal NoContabilizado As Boolean,  _
                    ByVal U_ID As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal Parcialidad As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal AutorizadoPor As String,  _
                    ByVal FirmadoPor As String,  _
                    ByVal BancoDestino As String,  _
                    ByVal CuentaBancariaDestino As String,  _
                    ByVal IDChequeConcentradora As Integer,  _
                    ByVal IDDocumentoBach As String,  _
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
                    ByVal NombreMovimiento As String,  _
                    ByVal Debe As Double,  _
                    ByVal Haber As Double) As RelacionesRow
            ' NewRow builds a detached row holding the column defaults and leaves Rows unchanged.
            ' The row joins the table only at Rows.Add below.
            Dim rowRelacionesRow As RelacionesRow = CType(Me.NewRow,RelacionesRow)
            ' Seventy-five slots, in five rows of fifteen, cover indexes 0 to 74, one per column:
            ' IDCheque at 0 through Haber at 74. Adding or removing a column means resizing this
            ' array and shifting every index below to match.
            Dim columnValuesArray() As Object = New Object() { _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            ' Slot 0 is not assigned because IDCheque is not a parameter, so callers cannot set
            ' the key through this method.
            columnValuesArray(1) = Fecha
            ' NumSuc is an Integer, so the array slot always holds a boxed number. A caller
            ' passing 0 gets 0 stored, unlike a Nothing string, which is skipped.
            columnValuesArray(2) = NumSuc
            columnValuesArray(3) = Importe
            columnValuesArray(4) = Beneficiario
            columnValuesArray(5) = CuentaBancaria
            columnValuesArray(6) = TipoMovimiento
            columnValuesArray(7) = NumeroCheque
            columnValuesArray(8) = IDDocumento
            ' FechaAutorizado and FechaFirmado are Dates. Passing Nothing for a Date gives
            ' Date.MinValue, which is stored as a real value, not DBNull or the column default.
            columnValuesArray(9) = FechaAutorizado
            columnValuesArray(10) = FechaFirmado
            ' Categoria1 and Categoria2 are strings. An empty string is stored as given, while
            ' Nothing leaves the slot unset.
            columnValuesArray(11) = Categoria1
            columnValuesArray(12) = Categoria2
            columnValuesArray(13) = Fecha1
            columnValuesArray(14) = Fecha2
            ' NValor1 and NValor2 are Doubles. The column type decides how the Double is stored; a
            ' Decimal column, for example, converts it on the ItemArray assignment.
            columnValuesArray(15) = NValor1
            columnValuesArray(16) = NValor2
            ' FechaCobrado is a Date. Passing Nothing stores Date.MinValue, so code that reads
            ' this column cannot tell an unpaid row from one given the minimum date.
            columnValuesArray(17) = FechaCobrado
            columnValuesArray(18) = Concepto
            ' Estado is stored as the Integer passed. No range is checked here, so any Integer,
            ' including a negative one, reaches the row.
            columnValuesArray(19) = Estado
            columnValuesArray(20) = TipoCambio
            columnValuesArray(21) = Moneda
            columnValuesArray(22) = PolNum
            ' NoContabilizado is a Boolean, so it is always written. False replaces any default
            ' the column has.
            columnValuesArray(23) = NoContabilizado
            columnValuesArray(24) = U_ID
            columnValuesArray(25) = MetodoPago
            columnValuesArray(26) = Parcialidad
            columnValuesArray(27) = CreatedBy
            ' CreatedTime comes entirely from the caller. This method stamps no current time, so
            ' passing Nothing stores Date.MinValue.
            columnValuesArray(28) = CreatedTime
            columnValuesArray(29) = AutorizadoPor
            columnValuesArray(30) = FirmadoPor
            columnValuesArray(31) = BancoDestino
            columnValuesArray(32) = CuentaBancariaDestino
            ' IDChequeConcentradora is stored as given. A value of 0 is written as 0, since an
            ' Integer slot is never Nothing.
            columnValuesArray(33) = IDChequeConcentradora
            columnValuesArray(34) = IDDocumentoBach
            columnValuesArray(35) = TC_Nombre
            columnValuesArray(36) = TC_Banco
            columnValuesArray(37) = TC_Numero
            columnValuesArray(38) = TC_CCV
            ' TC_PlazoMSI is an Integer and always written, so 0 is stored rather than left at the
            ' column default.
            columnValuesArray(39) = TC_PlazoMSI
            columnValuesArray(40) = TC_Telefono
            columnValuesArray(41) = TC_IdentificacionCli
            columnValuesArray(42) = Valor1
            columnValuesArray(43) = Valor2
            columnValuesArray(44) = Valor3
            columnValuesArray(45) = Valor4
            columnValuesArray(46) = Valor5
            columnValuesArray(47) = Valor6
            columnValuesArray(48) = NValor3
            columnValuesArray(49) = NValor4
            columnValuesArray(50) = NValor5
            ' BValor1 through BValor3, slots 51 to 53, are Booleans. All three are always written.
            columnValuesArray(51) = BValor1
            columnValuesArray(52) = BValor2
            columnValuesArray(53) = BValor3
            ' The four received amounts are independent Doubles. Passing 100 here and 0 for the
            ' other three stores exactly those four values, with no conversion through TipoCambio.
            columnValuesArray(54) = PesosRecibidos
            columnValuesArray(55) = USDRecibidos
            columnValuesArray(56) = CADRecibidos
            columnValuesArray(57) = EURORecibidos
            columnValuesArray(58) = UUIDSAT
            columnValuesArray(59) = SelloSAT
            ' FechaTimbrado is the only Date among the string slots 58 to 70. Passing Nothing
            ' stores Date.MinValue.
            columnValuesArray(60) = FechaTimbrado
            columnValuesArray(61) = CertificadoSAT
            columnValuesArray(62) = Sello
            columnValuesArray(63) = Cadena
            columnValuesArray(64) = XMLStore
            columnValuesArray(65) = CertificadoEmpresa
            columnValuesArray(66) = SPEI_Cadena
            columnValuesArray(67) = SPEI_Certificado
            columnValuesArray(68) = SPEI_SelloPago
            columnValuesArray(69) = SPEI_TipoCadena
            columnValuesArray(70) = SPEI_ClaveRastreo
            ' IDMonedero is an Integer, so it is always written, and 0 is stored as 0.
            columnValuesArray(71) = IDMonedero
            columnValuesArray(72) = NombreMovimiento
            ' Debe and Haber are stored independently. Nothing here checks that they balance or
            ' that only one of them is nonzero.
            columnValuesArray(73) = Debe
            ' Slot 74 is the last one. The array holds exactly 75 values, and the ItemArray
            ' assignment below fills positions 0 to 74 only.
            columnValuesArray(74) = Haber
            ' ItemArray writes by position, so each slot must match the table's column order, not
            ' the names InitVars looks up. A Nothing slot leaves that column at the value NewRow
            ' gave it, which is how IDCheque in slot 0 keeps its default or generated value.
            rowRelacionesRow.ItemArray = columnValuesArray
            ' Adding runs the table's constraints. A key already in the table makes this throw,
            ' and the row is then not in Rows. A value whose type a column rejects throws earlier,
            ' at the ItemArray assignment.
            Me.Rows.Add(rowRelacionesRow)
            ' The returned row is the same object now in Rows, with RowState Added. Edits made on
            ' it change the table's row directly.
            Return rowRelacionesRow
        End Function
        
        ''' <summary>
        ''' Looks up one row by IDCheque, passed as the only element of the key array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByKey(ByVal IDCheque As Integer) As RelacionesRow
            ' Find needs a primary key on the table and throws MissingPrimaryKeyException if none
            ' is set. When no row has this IDCheque it returns Nothing, which the CType passes
            ' through, so callers must check for Nothing.
            Return CType(Me.Rows.Find(New Object() {IDCheque}),RelacionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows, and builds the new table through
            ' CreateInstance, which is why this CType holds.
            Dim cln As RelacionesDataTable = CType(MyBase.Clone,RelacionesDataTable)
            ' The clone has its own DataColumn objects. Without InitVars its column fields stay
            ' Nothing, and every Column property on it returns Nothing.
            cln.InitVars
            ' The return type is DataTable, so callers cast back to RelacionesDataTable to use the
            ' typed members. The cast holds because CreateInstance built the clone.
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here keeps Clone and other base copies typed. A plain
            ' DataTable would make the CType in Clone fail.
            Return New RelacionesDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the matching column in this instance's own Columns
        ''' collection. It must run again for every instance whose schema is built or copied, as
        ''' Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name. A name missing from the schema gives Nothing for that
            ' field rather than an error, so a renamed column only shows up later as a Nothing
            ' reference.
            Me.columnIDCheque = MyBase.Columns("IDCheque")
            ' Each lookup is by name, so the order of these lines does not matter. Only
            ' AddRelacionesRow depends on column position.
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
            Me.columnFechaCobrado = MyBase.Columns("FechaCobrado")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnPolNum = MyBase.Columns("PolNum")
            Me.columnNoContabilizado = MyBase.Columns("NoContabilizado")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnParcialidad = MyBase.Columns("Parcialidad")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnAutorizadoPor = MyBase.Columns("AutorizadoPor")
            Me.columnFirmadoPor = MyBase.Columns("FirmadoPor")
            Me.columnBancoDestino = MyBase.Columns("BancoDestino")
            Me.columnCuentaBancariaDestino = MyBase.Columns("CuentaBancariaDestino")
            Me.columnIDChequeConcentradora = MyBase.Columns("IDChequeConcentradora")
            ' IDDocumentoBach is a String column in AddRelacionesRow, slot 34, although
            ' IDDocumento at slot 8 is an Integer. The lookup here is by name only and ignores
            ' type.
            Me.columnIDDocumentoBach = MyBase.Columns("IDDocumentoBach")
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
            Me.columnNombreMovimiento = MyBase.Columns("NombreMovimiento")
            Me.columnDebe = MyBase.Columns("Debe")
            ' Haber is the last column AddRelacionesRow writes, at slot 74. It is also the last
            ' lookup with a matching Column property shown above.
            Me.columnHaber = MyBase.Columns("Haber")
            ' AddRelacionesRow fills only positions 0 to 74. If the schema has the columns looked
            ' up from here on, they keep the values NewRow gave them, and a caller sets them on
            ' the returned row.
            Me.columnArrivo = MyBase.Columns("Arrivo")
            Me.columnPartenza = MyBase.Columns("Partenza")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnVenta = MyBase.Columns("Venta")
            Me.columnReferente = MyBase.Columns("Referente")
            Me.columnEmbalaje = MyBase.Columns("Embalaje")
            ' The accented name must match the schema character for character. The collection's
            ' case-insensitive fallback ignores case but not accents, so a column named Quantita
            ' leaves this field Nothing.
            Me.columnQuantità = MyBase.Columns("Quantità")
            Me.columnArticolo = MyBase.Columns("Articolo")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnNoPrice = MyBase.Columns("NoPrice")
            Me.columnAddFromName = MyBase.Columns("AddFromName")
            Me.columnAddFromID = MyBase.Columns("AddFromID")
            Me.columnAddFromType1 = MyBase.Columns("AddFromType1")
            Me.columnAddFromType2 = MyBase.Columns("AddFromType2")
            Me.columnAddFromData = MyBase.Columns("AddFromData")
            Me.columnNoteInCarico = MyBase.Columns("NoteInCarico")
            Me.columnNoteInFattura = MyBase.Columns("NoteInFattura")
            Me.columnNoteInSchedaResi = MyBase.Columns("NoteInSchedaResi")
            Me.columnNoteInPrestiti = MyBase.Columns("NoteInPrestiti")
            Me.columnConto = MyBase.Columns("Conto")
            Me.columnContoEsteso = MyBase.Columns("ContoEsteso")
            Me.columnSubConto = MyBase.Columns("SubConto")
            Me.columnSubContoEsteso = MyBase.Columns("SubContoEsteso")
            Me.columnSottoSubConto = MyBase.Columns("SottoSubConto")
            Me.columnSottoSubContoEsteso = MyBase.Columns("SottoSubContoEsteso")
            ' The lookup tries an exact-case match first. If none exists, it accepts a
            ' case-insensitive match only when exactly one column name matches that way, so
            ' QtaLibere would also bind here.
            Me.columnqtaLibere = MyBase.Columns("qtaLibere")
            Me.columnCodificaConsegne = MyBase.Columns("CodificaConsegne")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnPIVA = MyBase.Columns("PIVA")
            ' codiceFiscale follows the same case rules. A schema with both codiceFiscale and
            ' CodiceFiscale binds the exact-case one.
            Me.columncodiceFiscale = MyBase.Columns("codiceFiscale")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnFattoreADW = MyBase.Columns("FattoreADW")
            ' The sgrar_ names are matched exactly, underscores included. A schema that drops an
            ' underscore leaves the field Nothing without raising an error.
            Me.columnsgrar_qta_optariffa = MyBase.Columns("sgrar_qta_optariffa")
            Me.columnsgrar_giorni_pren = MyBase.Columns("sgrar_giorni_pren")
            Me.columnsgrar_ultima = MyBase.Columns("sgrar_ultima")
            Me.columnsgrar_soloFelxy = MyBase.Columns("sgrar_soloFelxy")
            Me.columnsgrar_no_deposito_bagagliai = MyBase.Columns("sgrar_no_deposito_bagagliai")
            Me.columnpenaliti_attiva = MyBase.Columns("penaliti_attiva")
            Me.columnpenaliti_cambiatrice_attiva = MyBase.Columns("penaliti_cambiatrice_attiva")
            Me.columnQtaMinima_supp = MyBase.Columns("QtaMinima_supp")
            Me.columnpenaliti_reintegro = MyBase.Columns("penaliti_reintegro")
            Me.columnDestino = MyBase.Columns("Destino")
            Me.columnIDOrigine = MyBase.Columns("IDOrigine")
            Me.columnpagaDataEffettiva = MyBase.Columns("pagaDataEffettiva")
            ' Numero and Numero_Reserva are distinct names. The lookup matches whole names only,
            ' so neither binds to the other.
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Reserva = MyBase.Columns("Numero_Reserva")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnEquipo = MyBase.Columns("Equipo")
            Me.columnCodTexto = MyBase.Columns("CodTexto")
            Me.columnComprobante = MyBase.Columns("Comprobante")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnN_UsuarioCambio = MyBase.Columns("N_UsuarioCambio")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnCantidad_Dias = MyBase.Columns("Cantidad_Dias")
            ' This is the final lookup. Once InitVars returns, each field holds either its column
            ' from this instance's Columns or Nothing, and no field still points at another
            ' instance's column.
            Me.columnCantidad_Reserva = MyBase.Columns("Cantidad_Reserva")
        End Sub
        
    End Class
    
End Class
End Namespace
