' Defines part of a typed DataSet with two nested table classes, one for InfoAdicional rows and
' one for Productos rows. The InfoAdicional table turns the base DataTable row notifications into
' typed events: it calls the base handler first, then raises its own event with the row cast to
' InfoAdicionalRow. Its shared GetTypedTableSchema builds the XML schema type for the table and
' adds the dataset's schema to the caller's set only when a byte comparison finds no existing
' candidate. The Productos table keeps one DataColumn field per column and returns each through a
' read-only property. It is built in one of three ways: from scratch (TableName, then InitClass
' inside BeginInit/EndInit), from another table's settings, or from serialized data followed by
' InitVars. Option Strict Off permits implicit narrowing and late binding, while Option Explicit
' On still requires variables to be declared.
Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class InfoAdicionalDataTable
        Inherits Global.System.Data.TypedTableBase(Of InfoAdicionalRow)
        
        ''' <summary>
        ''' Overrides the DataTable hook that runs before a row change is applied.
        ''' DebuggerNonUserCode makes the debugger step over this method by default. Handlers of the
        ''' typed event see the same row and action as handlers of the plain RowChanging event. An
        ''' exception thrown by either kind of handler propagates out of the change that triggered
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so the untyped RowChanging event is raised before the
            ' typed one; moving it after RaiseEvent would reverse the order in which the two sets
            ' of handlers run.
            MyBase.OnRowChanging(e)
            ' CType narrows e.Row to InfoAdicionalRow; a row of some other DataRow class would
            ' make the cast throw InvalidCastException before any typed handler ran. e.Action is
            ' forwarded unchanged, so a handler can tell an Add from a Change or a Delete just as
            ' it could with the plain event.
            RaiseEvent InfoAdicionalRowChanging(Me, New InfoAdicionalRowChangeEvent(CType(e.Row,InfoAdicionalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been deleted. The row's current values can no longer be read
        ''' through the default version at this point, because DataRow raises
        ''' DeletedRowInaccessibleException for that. Typed handlers that need the data of a
        ''' previously saved row must read DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering as in OnRowChanging: the plain RowDeleted event fires before the typed
            ' InfoAdicionalRowDeleted event.
            MyBase.OnRowDeleted(e)
            ' The handler receives the deleted row object itself together with the action carried
            ' by e, which for this event is DataRowAction.Delete.
            RaiseEvent InfoAdicionalRowDeleted(Me, New InfoAdicionalRowChangeEvent(CType(e.Row,InfoAdicionalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a row is deleted, while its current values are still readable, so this is
        ''' where a typed handler can inspect the row that is about to go. An exception from a
        ''' handler here propagates out of the Delete call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base first, then the typed event, matching the other two overrides above.
            MyBase.OnRowDeleting(e)
            RaiseEvent InfoAdicionalRowDeleting(Me, New InfoAdicionalRowChangeEvent(CType(e.Row,InfoAdicionalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove acts like Delete followed by AcceptChanges, so OnRowDeleting
        ''' and OnRowDeleted above fire for the row. Afterwards the row is detached rather than left
        ''' in the Deleted state. A data adapter's Update therefore has no pending delete to send
        ''' for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveInfoAdicionalRow(ByVal row As InfoAdicionalRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XmlSchemaComplexType that describes this table when it is written as XML, and
        ''' makes sure the schema of the whole MbDataSet is present in xs. The returned type is
        ''' built the same way on every path. The only side effect is the possible Add to xs at the
        ''' end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' type receives two fixed attributes and, as its particle, the sequence of two
            ' wildcard elements built below.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new MbDataSet is constructed on each call only to read its Namespace and its
            ' serializable schema, so each call pays for building a whole dataset.
            Dim ds As MbDataSet = New MbDataSet()
            ' First wildcard: elements from the XML Schema namespace, from zero up to
            ' Decimal.MaxValue occurrences, where MaxValue serves as the unbounded marker. Schema
            ' elements may therefore appear any number of times or be left out entirely.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a matching element only when a declaration for it is found,
            ' and accepts it unvalidated otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: MinOccurs 1 with MaxOccurs left at its default of 1, so exactly one
            ' element from the DiffGram namespace is expected after the optional schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value is whatever Namespace the freshly built ds reports, so it follows
            ' the dataset's own setting.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName is a string literal, so it does not follow a rename of the class and
            ' must be edited by hand to stay in step.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InfoAdicionalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable is a Protected member of DataSet. This nested class can call
            ' it on an MbDataSet instance because a nested type has access to its containing
            ' type's protected members.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' XmlSchemaSet.Contains checks only the target namespace. When some schema under that
            ' namespace is already in xs, the code below compares serialized bytes and may return
            ' early. When none is there, control falls straight through to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds dsSchema serialized once; s2 is reused as a scratch buffer for each
                ' candidate schema in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) yields every schema registered for that namespace, so
                    ' several candidates may be compared before one is accepted or the list runs
                    ' out.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 and moves its position back to zero before each
                        ' Write, so the stream holds only the current candidate's bytes instead of
                        ' having them appended to the previous candidate's.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter. For example, a
                        ' 1,200-byte dsSchema against a 1,180-byte candidate skips the byte loop
                        ' entirely and moves on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both Write calls left their stream positioned at the end, so both
                            ' are rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each step reads one byte from each stream, advancing both positions
                            ' together. The loop stops when s1's position reaches its length or
                            ' when a pair of bytes differs. The body is empty because the
                            ' condition itself does the reading.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1's position has reached its length, the candidate is taken as
                            ' already present: type is returned at once, xs is left unchanged and
                            ' the Add below is skipped. With two 1,200-byte streams that agree
                            ' throughout, the loop ends at position 1,200 and this branch returns.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on every exit from the Try, including the early
                    ' Return inside the loop, so both memory streams are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds no schema for the target namespace or when no candidate passed
            ' the comparison; dsSchema is then added to the caller's set.
            xs.Add(dsSchema)
            ' This is the same type object the early return gives back, so callers cannot tell
            ' from the return value whether xs was changed.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosRow)
        
        ''' <summary>
        ''' One DataColumn field per column of the Productos table. The ...Column properties below
        ''' return these fields as they stand, so a property yields whatever object its field refers
        ''' to, or Nothing while the field is unset.
        ''' </summary>
        Private columnIDProducto As Global.System.Data.DataColumn
        
        Private columnNombreProducto As Global.System.Data.DataColumn
        
        Private columnPresentacion As Global.System.Data.DataColumn
        
        Private columnIDTipoProd As Global.System.Data.DataColumn
        
        Private columnNombreTipoProd As Global.System.Data.DataColumn
        
        Private columnPPrecioCosto As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PPrecioVenta1 to PPrecioVenta5 are declared here, and PPrecioVenta6 to PPrecioVenta10
        ''' follow further down, giving ten numbered fields in all.
        ''' </summary>
        Private columnPPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnDescuentoMax As Global.System.Data.DataColumn
        
        Private columnPTasaIVA As Global.System.Data.DataColumn
        
        Private columnPTasaIEPS As Global.System.Data.DataColumn
        
        Private columnIDEmpresa As Global.System.Data.DataColumn
        
        Private columnInventariable As Global.System.Data.DataColumn
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnNParte As Global.System.Data.DataColumn
        
        Private columnNSerie As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnSKU As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        Private columnECO As Global.System.Data.DataColumn
        
        Private columnMotorSerie As Global.System.Data.DataColumn
        
        Private columnFechaCompra As Global.System.Data.DataColumn
        
        Private columnAnaquel As Global.System.Data.DataColumn
        
        Private columnAnaquel_Nivel As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnVBCode As Global.System.Data.DataColumn
        
        Private columnSQLCode As Global.System.Data.DataColumn
        
        Private columnCodigoBarra As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Continues the PPrecioVenta series begun above with 1 to 5.
        ''' </summary>
        Private columnPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnPorcGanancia As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NValor1 and NValor2 are declared here; NValor3 to NValor6 follow after the Cuenta
        ''' fields.
        ''' </summary>
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnCuentaAlmacen As Global.System.Data.DataColumn
        
        Private columnCuentaCosto As Global.System.Data.DataColumn
        
        Private columnCuentaDepreciacion As Global.System.Data.DataColumn
        
        Private columnCuentaIngresos As Global.System.Data.DataColumn
        
        Private columnCuentaDescuento As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnNValor4 As Global.System.Data.DataColumn
        
        Private columnNValor5 As Global.System.Data.DataColumn
        
        Private columnNValor6 As Global.System.Data.DataColumn
        
        Private columnCampo1 As Global.System.Data.DataColumn
        
        Private columnCampo2 As Global.System.Data.DataColumn
        
        Private columnCampo3 As Global.System.Data.DataColumn
        
        Private columnCampo4 As Global.System.Data.DataColumn
        
        Private columnCampo5 As Global.System.Data.DataColumn
        
        Private columnCampo6 As Global.System.Data.DataColumn
        
        Private columnPresentacionUnidad As Global.System.Data.DataColumn
        
        Private columnEquivalente1Presentacion As Global.System.Data.DataColumn
        
        Private columnEquivalente1Unidad As Global.System.Data.DataColumn
        
        Private columnEquivalente2Presentacion As Global.System.Data.DataColumn
        
        Private columnEquivalente2Unidad As Global.System.Data.DataColumn
        
        Private columnClase As Global.System.Data.DataColumn
        
        Private columnGrupo As Global.System.Data.DataColumn
        
        Private columnCodigoBarraAuto As Global.System.Data.DataColumn
        
        Private columnWeb_Mostrar As Global.System.Data.DataColumn
        
        Private columnWeb_Oferta As Global.System.Data.DataColumn
        
        Private columnSAT_ClaveProducto As Global.System.Data.DataColumn
        
        Private columnSAT_ClaveUnidad As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnTalla As Global.System.Data.DataColumn
        
        Private columnCodigoBarraAuto2 As Global.System.Data.DataColumn
        
        Private columnEstadoProducto As Global.System.Data.DataColumn
        
        Private columnMonedaBase As Global.System.Data.DataColumn
        
        Private columnClaseSistema As Global.System.Data.DataColumn
        
        Private columnPFactorMonedero As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoAdicional As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoTiposProducto As Global.System.Data.DataColumn
        
        Private columnMonederoDescuentoIDProductos As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The ComisionVenta series has five numbered fields, half as many as the PPrecioVenta
        ''' series.
        ''' </summary>
        Private columnComisionVenta1 As Global.System.Data.DataColumn
        
        Private columnComisionVenta2 As Global.System.Data.DataColumn
        
        Private columnComisionVenta3 As Global.System.Data.DataColumn
        
        Private columnComisionVenta4 As Global.System.Data.DataColumn
        
        Private columnComisionVenta5 As Global.System.Data.DataColumn
        
        Private columnPrecioPublico As Global.System.Data.DataColumn
        
        Private columnNombreAlternativoFactura As Global.System.Data.DataColumn
        
        Private columnMonedaBaseCompra As Global.System.Data.DataColumn
        
        Private columnModoCotizacion As Global.System.Data.DataColumn
        
        Private columnSATObjetoImpuesto As Global.System.Data.DataColumn
        
        Private columnSATPesoBrutoKG As Global.System.Data.DataColumn
        
        Private columnSATPesoNetoKG As Global.System.Data.DataColumn
        
        Private columnETPermSCT As Global.System.Data.DataColumn
        
        Private columnETNumPermisoSCT As Global.System.Data.DataColumn
        
        Private columnETConfigVehicular As Global.System.Data.DataColumn
        
        Private columnETAseguraRespCivil As Global.System.Data.DataColumn
        
        Private columnETPolizaRespCivil As Global.System.Data.DataColumn
        
        Private columnETAseguraCarga As Global.System.Data.DataColumn
        
        Private columnETPolizaCarga As Global.System.Data.DataColumn
        
        Private columnETPrimaSeguro As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The CantidadPPrecioVenta series runs from 2 to 10, nine fields in all. There is no
        ''' CantidadPPrecioVenta1 to pair with PPrecioVenta1.
        ''' </summary>
        Private columnCantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnCantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnETRemolqueTipo As Global.System.Data.DataColumn
        
        Private columnETRemolquePlacas As Global.System.Data.DataColumn
        
        Private columnETRemolqueTipo2 As Global.System.Data.DataColumn
        
        Private columnETRemolquePlacas2 As Global.System.Data.DataColumn
        
        Private columnCodigosAlternos As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CosteoPV1 to CosteoPV9: nine fields, one fewer than the ten PPrecioVenta fields.
        ''' </summary>
        Private columnCosteoPV1 As Global.System.Data.DataColumn
        
        Private columnCosteoPV2 As Global.System.Data.DataColumn
        
        Private columnCosteoPV3 As Global.System.Data.DataColumn
        
        Private columnCosteoPV4 As Global.System.Data.DataColumn
        
        Private columnCosteoPV5 As Global.System.Data.DataColumn
        
        Private columnCosteoPV6 As Global.System.Data.DataColumn
        
        Private columnCosteoPV7 As Global.System.Data.DataColumn
        
        Private columnCosteoPV8 As Global.System.Data.DataColumn
        
        Private columnCosteoPV9 As Global.System.Data.DataColumn
        
        Private columnPTasaIEPSCompras As Global.System.Data.DataColumn
        
        Private columnTipoControlLote As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Especial1 block holds ten PPrecioVenta fields numbered 1 to 10, then nine
        ''' CantidadPPrecioVenta fields numbered 2 to 10, the same shape as the base series. The
        ''' Especial2 to Especial6 blocks below repeat this shape.
        ''' </summary>
        Private columnEspecial1PPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial1PPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial1CantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial2PPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial2CantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial3PPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial3CantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TipoMayoreo and TipoMayoreoEspecial1 to 4 are declared together here.
        ''' TipoMayoreoEspecial5 and 6 each sit just before their own Especial block, so every one
        ''' of the six Especial blocks has a matching TipoMayoreoEspecial field besides the base
        ''' TipoMayoreo.
        ''' </summary>
        Private columnTipoMayoreo As Global.System.Data.DataColumn
        
        Private columnTipoMayoreoEspecial1 As Global.System.Data.DataColumn
        
        Private columnTipoMayoreoEspecial2 As Global.System.Data.DataColumn
        
        Private columnTipoMayoreoEspecial3 As Global.System.Data.DataColumn
        
        Private columnTipoMayoreoEspecial4 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial4PPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial4CantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnTipoMayoreoEspecial5 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial5PPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial5CantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnTipoMayoreoEspecial6 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta1 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial6PPrecioVenta10 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta2 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta3 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta4 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta5 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta6 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta7 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta8 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta9 As Global.System.Data.DataColumn
        
        Private columnEspecial6CantidadPPrecioVenta10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Forwards False, so InitExpressions is not called and only InitClass runs inside the
        ''' BeginInit/EndInit pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        ''' <summary>
        ''' TableName is set before InitClass runs, so the table already carries the name
        ''' "Productos" during its setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Productos"
            ' BeginInit defers DataTable initialization until EndInit, so whatever InitClass and
            ' InitExpressions set up is completed together when EndInit runs.
            Me.BeginInit
            Me.InitClass
            ' InitExpressions runs only when the argument is True, after InitClass and before
            ' EndInit; the parameterless constructor passes False and never reaches it.
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns or rows
        ''' and without calling InitClass. table.DataSet must not be Nothing, because the
        ''' comparisons below read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Unlike the parameterless path, which fixes the name to "Productos", this one takes
            ' TableName from the source table.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table's value
            ' differs from its DataSet's, so a value the source merely inherited stays inherited
            ' here too.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. A table set to fr-FR inside a dataset
            ' set to en-US gives different names, so its Locale is copied. Two CultureInfo objects
            ' that both print en-US count as equal, and nothing is copied.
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
        ''' Serialization constructor: the base DataTable restores the table from info, and then
        ''' InitVars runs. Unlike the public constructors, it neither sets TableName nor calls
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the DataColumn object held in the field rather than a copy, so changing
        ''' properties of the returned column changes this table's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PresentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDTipoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTipoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreTipoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PPrecioCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrecioCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PPrecioVenta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrecioVenta1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PPrecioVenta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrecioVenta2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PPrecioVenta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrecioVenta3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PPrecioVenta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrecioVenta4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PPrecioVenta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrecioVenta5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescuentoMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentoMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PTasaIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTasaIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PTasaIEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTasaIEPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InventariableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventariable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubcuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcuenta
            End Get
        End Property
        
        ''' <summary>
        ''' These four public events share ProductosRowChangeEventHandler and mirror the Changing,
        ''' Changed, Deleting and Deleted set, like the InfoAdicional events raised in the overrides
        ''' above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProductosRowChanging As ProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProductosRowChanged As ProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProductosRowDeleting As ProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProductosRowDeleted As ProductosRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
