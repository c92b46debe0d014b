' Defines two typed tables inside the Documentos dataset. The first holds per-document detail rows
' with amount, tax, retention, currency and file-path columns. The second holds purchase lines
' keyed by product and document. For the detail table, InitializeColumns fixes the column order
' and makes IDDocDetalle a negative auto-incrementing primary key. NewRow, NewRowFromBuilder and
' GetRowType together make every row a DocumentosDetalleRow2, and the OnRow overrides re-raise the
' base row events as typed events. GetTypedTableSchema describes the table for XML and adds the
' dataset schema to the caller's set unless a matching copy is already there, while the purchase
' table offers constructors, column accessors and typed row events.
Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentosDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosDetalleRow2)
        
        ''' <summary>
        ''' Builds the whole schema of the detail table. Each column is created as an element-mapped
        ''' DataColumn and added to Columns. After the first group of columns, the key, null, length
        ''' and read-only rules are applied, and then a second group of columns is appended.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitializeColumns()
            ' Columns are added in the order shown, so each ordinal in Columns follows this
            ' sequence: IDDocDetalle is 0, IDDocumento is 1, Factura is 2, and so on through UUID
            ' at 40. Anything that reads columns by index depends on this order, so new columns
            ' belong at the end.
            Me.columnIDDocDetalle = New Global.System.Data.DataColumn("IDDocDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocDetalle)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnDescuento1 = New Global.System.Data.DataColumn("Descuento1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento1)
            Me.columnDescuento2 = New Global.System.Data.DataColumn("Descuento2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento2)
            Me.columnDescuento3 = New Global.System.Data.DataColumn("Descuento3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento3)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTasaIVA = New Global.System.Data.DataColumn("TasaIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIVA)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnEntregadoPor = New Global.System.Data.DataColumn("EntregadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregadoPor)
            Me.columnArchivoDigital = New Global.System.Data.DataColumn("ArchivoDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivoDigital)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn("RetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnImpuesto1 = New Global.System.Data.DataColumn("Impuesto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto1)
            Me.columnImpuesto2 = New Global.System.Data.DataColumn("Impuesto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto2)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnTotalComprobante = New Global.System.Data.DataColumn("TotalComprobante", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComprobante)
            Me.columnTotalAntesRetenciones = New Global.System.Data.DataColumn("TotalAntesRetenciones", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAntesRetenciones)
            Me.columnTotalIVA = New Global.System.Data.DataColumn("TotalIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVA)
            Me.columnTotalRetencionISR = New Global.System.Data.DataColumn("TotalRetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionISR)
            Me.columnTotalRetencionIVA = New Global.System.Data.DataColumn("TotalRetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionIVA)
            Me.columnClassIETU = New Global.System.Data.DataColumn("ClassIETU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassIETU)
            Me.columnOriginal = New Global.System.Data.DataColumn("Original", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginal)
            Me.columnXML = New Global.System.Data.DataColumn("XML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXML)
            Me.columnPDF = New Global.System.Data.DataColumn("PDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDF)
            Me.columnValidado = New Global.System.Data.DataColumn("Validado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidado)
            Me.columnImporteExentoIVA = New Global.System.Data.DataColumn("ImporteExentoIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoIVA)
            Me.columnImporteCeroIVA = New Global.System.Data.DataColumn("ImporteCeroIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCeroIVA)
            Me.columnDeduccionFinal1 = New Global.System.Data.DataColumn("DeduccionFinal1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionFinal1)
            Me.columnDeduccionFinal2 = New Global.System.Data.DataColumn("DeduccionFinal2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionFinal2)
            Me.columnDeduccionAntesImp1 = New Global.System.Data.DataColumn("DeduccionAntesImp1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionAntesImp1)
            Me.columnDeduccionAntesImp2 = New Global.System.Data.DataColumn("DeduccionAntesImp2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionAntesImp2)
            Me.columnImpuesto3 = New Global.System.Data.DataColumn("Impuesto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto3)
            Me.columnImpuesto4 = New Global.System.Data.DataColumn("Impuesto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto4)
            Me.columnTasaIEPS = New Global.System.Data.DataColumn("TasaIEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIEPS)
            Me.columnIEPS = New Global.System.Data.DataColumn("IEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPS)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            ' The final True makes this constraint the table's primary key, so Rows.Find works on
            ' IDDocDetalle. Adding a second row whose IDDocDetalle is already present raises
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("bnq5_Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDocDetalle}, true))
            ' Seed -1 and step -1 hand out -1, -2, -3 and so on to rows in creation order. Locally
            ' created rows therefore stay below zero and do not clash with IDs of zero or above
            ' that are already in the table.
            Me.columnIDDocDetalle.AutoIncrement = true
            Me.columnIDDocDetalle.AutoIncrementSeed = -1
            Me.columnIDDocDetalle.AutoIncrementStep = -1
            ' Besides the key rules, ReadOnly makes assigning a new IDDocDetalle on a row already
            ' in the table raise ReadOnlyException. Unique restates what the primary-key
            ' constraint above already enforces.
            Me.columnIDDocDetalle.AllowDBNull = false
            Me.columnIDDocDetalle.ReadOnly = true
            Me.columnIDDocDetalle.Unique = true
            ' 2147483647 is Integer.MaxValue, so these string columns have no practical length
            ' cap. The Detail text columns added further down keep the DataColumn default of -1,
            ' which also means no limit.
            Me.columnFactura.MaxLength = 2147483647
            ' Apart from the key, IVA is the only column here that rejects DBNull, and it is given
            ' no default value. A row must have IVA assigned before it goes through AddRow2 or
            ' Rows.Add; otherwise adding it raises NoNullAllowedException.
            Me.columnIVA.AllowDBNull = false
            Me.columnEntregadoPor.MaxLength = 2147483647
            Me.columnArchivoDigital.MaxLength = 2147483647
            Me.columnMoneda.MaxLength = 2147483647
            ' The five Total columns are read-only. Assigning any of them on a row that is already
            ' in the table raises ReadOnlyException, so their values cannot be changed through
            ' ordinary edits of stored rows.
            Me.columnTotalComprobante.ReadOnly = true
            Me.columnTotalAntesRetenciones.ReadOnly = true
            Me.columnTotalIVA.ReadOnly = true
            Me.columnTotalRetencionISR.ReadOnly = true
            Me.columnTotalRetencionIVA.ReadOnly = true
            Me.columnClassIETU.MaxLength = 2147483647
            Me.columnXML.MaxLength = 2147483647
            Me.columnPDF.MaxLength = 2147483647
            Me.columnUUID.MaxLength = 2147483647
            ' The Detail columns are appended after the constraint and column settings above, so
            ' they take ordinals 41 through 81, giving 82 columns in all. None of the earlier
            ' rules apply to them: each allows DBNull, has no length cap and can be edited freely.
            Me.columnDetailInt1 = New Global.System.Data.DataColumn("DetailInt1", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailInt1)
            Me.columnDetailInt2 = New Global.System.Data.DataColumn("DetailInt2", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailInt2)
            Me.columnDetailText1 = New Global.System.Data.DataColumn("DetailText1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText1)
            Me.columnDetailDate = New Global.System.Data.DataColumn("DetailDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailDate)
            Me.columnDetailNumber1 = New Global.System.Data.DataColumn("DetailNumber1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber1)
            Me.columnDetailNumber2 = New Global.System.Data.DataColumn("DetailNumber2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber2)
            Me.columnDetailNumber3 = New Global.System.Data.DataColumn("DetailNumber3", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber3)
            Me.columnDetailNumber4 = New Global.System.Data.DataColumn("DetailNumber4", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber4)
            Me.columnDetailNumber5 = New Global.System.Data.DataColumn("DetailNumber5", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber5)
            Me.columnDetailNumber6 = New Global.System.Data.DataColumn("DetailNumber6", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber6)
            Me.columnDetailNumber7 = New Global.System.Data.DataColumn("DetailNumber7", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber7)
            Me.columnDetailText2 = New Global.System.Data.DataColumn("DetailText2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText2)
            Me.columnDetailText3 = New Global.System.Data.DataColumn("DetailText3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText3)
            Me.columnDetailNumber8 = New Global.System.Data.DataColumn("DetailNumber8", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber8)
            Me.columnDetailNumber9 = New Global.System.Data.DataColumn("DetailNumber9", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber9)
            Me.columnDetailNumber10 = New Global.System.Data.DataColumn("DetailNumber10", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber10)
            Me.columnDetailNumber11 = New Global.System.Data.DataColumn("DetailNumber11", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber11)
            Me.columnDetailNumber12 = New Global.System.Data.DataColumn("DetailNumber12", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber12)
            Me.columnDetailText4 = New Global.System.Data.DataColumn("DetailText4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText4)
            Me.columnDetailInt3 = New Global.System.Data.DataColumn("DetailInt3", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailInt3)
            Me.columnDetailNumber13 = New Global.System.Data.DataColumn("DetailNumber13", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber13)
            Me.columnDetailNumber14 = New Global.System.Data.DataColumn("DetailNumber14", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber14)
            Me.columnDetailNumber15 = New Global.System.Data.DataColumn("DetailNumber15", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber15)
            Me.columnDetailNumber16 = New Global.System.Data.DataColumn("DetailNumber16", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber16)
            Me.columnDetailNumber17 = New Global.System.Data.DataColumn("DetailNumber17", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber17)
            Me.columnDetailText5 = New Global.System.Data.DataColumn("DetailText5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText5)
            Me.columnDetailFlag1 = New Global.System.Data.DataColumn("DetailFlag1", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailFlag1)
            Me.columnDetailText6 = New Global.System.Data.DataColumn("DetailText6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText6)
            Me.columnDetailText7 = New Global.System.Data.DataColumn("DetailText7", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText7)
            Me.columnDetailFlag2 = New Global.System.Data.DataColumn("DetailFlag2", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailFlag2)
            Me.columnDetailNumber18 = New Global.System.Data.DataColumn("DetailNumber18", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber18)
            Me.columnDetailNumber19 = New Global.System.Data.DataColumn("DetailNumber19", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber19)
            Me.columnDetailNumber20 = New Global.System.Data.DataColumn("DetailNumber20", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber20)
            Me.columnDetailNumber21 = New Global.System.Data.DataColumn("DetailNumber21", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber21)
            Me.columnDetailNumber22 = New Global.System.Data.DataColumn("DetailNumber22", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber22)
            Me.columnDetailNumber23 = New Global.System.Data.DataColumn("DetailNumber23", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber23)
            Me.columnDetailNumber24 = New Global.System.Data.DataColumn("DetailNumber24", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber24)
            Me.columnDetailNumber25 = New Global.System.Data.DataColumn("DetailNumber25", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber25)
            Me.columnDetailNumber26 = New Global.System.Data.DataColumn("DetailNumber26", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber26)
            Me.columnDetailNumber27 = New Global.System.Data.DataColumn("DetailNumber27", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailNumber27)
            Me.columnDetailText8 = New Global.System.Data.DataColumn("DetailText8", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailText8)
        End Sub
        
        ''' <summary>
        ''' Shadows the base NewRow so callers get the typed row without casting. The cast cannot
        ''' fail because NewRowFromBuilder below always builds a DocumentosDetalleRow2. The new row
        ''' is detached and already carries the next negative IDDocDetalle. It joins the table only
        ''' when passed to AddRow2 or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Function NewRow() As DocumentosDetalleRow2
            Return CType(MyBase.NewRow,DocumentosDetalleRow2)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, including during loads, so
        ''' every row in this table is a DocumentosDetalleRow2. Changing the type returned here
        ''' would break the cast in NewRow and the casts in the event overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentosDetalleRow2(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type to the base class, which uses it when it creates arrays of rows. It
        ''' has to name the same class that NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentosDetalleRow2)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so the untyped RowChanged event fires before the typed
        ''' DocumentosDetalleRowChanged event. The row is cast to the typed class, and the action
        ''' (Add, Change, Commit and so on) is passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocumentosDetalleRowChanged(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern as the change notification: base handlers run first, then typed
        ''' subscribers. An exception thrown by any of these handlers propagates to the code that is
        ''' making the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocumentosDetalleRowChanging(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after Delete. A row that had been stored is now in the Deleted state, so handlers
        ''' that read its current values get DeletedRowInaccessibleException and must ask for the
        ''' Original version. A row still in the Added state has been removed from the table
        ''' outright.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocumentosDetalleRowDeleted(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, so typed handlers can still read the row's
        ''' current values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocumentosDetalleRowDeleting(Me, New DocumentosDetalleRowChangeEvent(CType(e.Row,DocumentosDetalleRow2), e.Action))
        End Sub
        
        ''' <summary>
        ''' Appends a row obtained from NewRow. Rows.Add raises ArgumentException if the row already
        ''' belongs to a table. It raises NoNullAllowedException if IVA was never set, and
        ''' ConstraintException if the IDDocDetalle value is already taken.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddRow2(ByVal row As DocumentosDetalleRow2)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Returns an XML schema type that stands for this table. Before returning, it adds the
        ''' full Documentos schema to xs unless a copy whose serialized bytes pass the comparison
        ''' below is already registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new Documentos instance is created only to read its Namespace and its serializable
            ' schema; nothing else uses it.
            Dim ds As Documentos = New Documentos()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace. Lax
            ' processing validates them only where a declaration is known, and Decimal.MaxValue is
            ' how MaxOccurs expresses an unbounded count.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' format DataSet uses to write rows together with their change state. MaxOccurs keeps
            ' its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two attributes with fixed values record the dataset namespace and the table type
            ' name, so a schema consumer can map this type back to DocumentosDetalleDataTable.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocumentosDetalleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The lookup by target namespace comes first. If xs holds nothing under dsSchema's
            ' namespace, the byte comparison is skipped and the schema is simply added at the end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once. Each candidate found in xs is
                    ' written into s2, which is truncated with SetLength(0) before every write so
                    ' bytes left over from a longer earlier candidate cannot remain at its tail.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates whose serialized length equals s1's are compared byte by
                        ' byte. For example, a 4,000-byte dsSchema and a 4,120-byte candidate are
                        ' skipped without reading, and the loop moves on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because the writes left their positions at
                            ' the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test of the condition reads one byte from each stream. The loop
                            ' stops at the first pair that differs or when s1 runs out, which is
                            ' why its body is empty.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The schema is treated as
                            ' already registered, and type is returned without adding dsSchema
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in Finally so they are released both on the early
                    ' Return inside the loop and when a schema write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema under that namespace or no candidate passed the
            ' comparison. dsSchema is added before type is returned, so later calls with the same
            ' set find it and skip the add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DetalleComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleComprasRow2)
        
        ''' <summary>
        ''' The parameterless constructor chains to New(True), so extended properties are always
        ''' initialized on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(true)
        End Sub
        
        ''' <summary>
        ''' Names the table DetalleCompras, which is the name used for lookups in a dataset's Tables
        ''' and for serialization. The columns are set up between BeginInit and EndInit, so work
        ''' that the table defers during initialization runs once at EndInit. Passing False skips
        ''' only InitExtendedProperties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExtendedProperties As Boolean)
            MyBase.New
            Me.TableName = "DetalleCompras"
            Me.BeginInit
            Me.InitColumns
            If initExtendedProperties Then
                Me.InitExtendedProperties
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table and copies no columns or rows. The
        ''' table argument must belong to a DataSet, because table.DataSet is read without a null
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise this table keeps inheriting them from whatever
            ' dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, so two separate
            ' CultureInfo objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor used by the runtime for this Serializable table. The base
        ''' restores the table from info first, and InitVars runs only after that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn object itself. Callers can then index rows,
        ''' build filters, or bind to the column without repeating its name as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TasaIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MermaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDDocumento
            End Get
        End Property
        
        ''' <summary>
        ''' These four events give subscribers separate notifications before and after a row changes
        ''' and before and after a row is deleted. All four use DetalleComprasRowChangeEventHandler
        ''' rather than the untyped DataRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetalleComprasRowChanging As DetalleComprasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetalleComprasRowChanged As DetalleComprasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetalleComprasRowDeleting As DetalleComprasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetalleComprasRowDeleted As DetalleComprasRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
