Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetalleComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleComprasRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitColumns()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDProducto = New Global.System.Data.DataColumn("IDProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProducto)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecioCosto = New Global.System.Data.DataColumn("PrecioCosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosto)
            Me.columnPrecioVenta = New Global.System.Data.DataColumn("PrecioVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVenta)
            Me.columnTasaIVA = New Global.System.Data.DataColumn("TasaIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIVA)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnMerma = New Global.System.Data.DataColumn("Merma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerma)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnTIEPS = New Global.System.Data.DataColumn("TIEPS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEPS)
            Me.columnImporteTotal = New Global.System.Data.DataColumn("ImporteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteTotal)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnConceptoAdic = New Global.System.Data.DataColumn("ConceptoAdic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoAdic)
            Me.columnImporteCosto = New Global.System.Data.DataColumn("ImporteCosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCosto)
            Me.columnImporteCostoTotal = New Global.System.Data.DataColumn("ImporteCostoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoTotal)
            Me.columnImporteVenta = New Global.System.Data.DataColumn("ImporteVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVenta)
            Me.columnImporteVentaTotal = New Global.System.Data.DataColumn("ImporteVentaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaTotal)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnLoteRef = New Global.System.Data.DataColumn("LoteRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoteRef)
            Me.columnLoteExistencia = New Global.System.Data.DataColumn("LoteExistencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoteExistencia)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnFechaCaducidad = New Global.System.Data.DataColumn("FechaCaducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCaducidad)
            Me.columnNumSuc = New Global.System.Data.DataColumn("NumSuc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnImporteCostoIVA = New Global.System.Data.DataColumn("ImporteCostoIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoIVA)
            Me.columnImporteCostoConDescuento = New Global.System.Data.DataColumn("ImporteCostoConDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoConDescuento)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnFactor = New Global.System.Data.DataColumn("Factor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactor)
            Me.columnImporteCostoTotalBruto = New Global.System.Data.DataColumn("ImporteCostoTotalBruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCostoTotalBruto)
            Me.columnNumeroSerie = New Global.System.Data.DataColumn("NumeroSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroSerie)
            Me.columnNumeroParte = New Global.System.Data.DataColumn("NumeroParte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroParte)
            Me.columnPorcDescuento = New Global.System.Data.DataColumn("PorcDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcDescuento)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnImporteVentaIVA = New Global.System.Data.DataColumn("ImporteVentaIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaIVA)
            Me.columnImporteVentaConDescuento = New Global.System.Data.DataColumn("ImporteVentaConDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVentaConDescuento)
            Me.columnNValor1 = New Global.System.Data.DataColumn("nValor1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn("nValor2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnNValor3 = New Global.System.Data.DataColumn("nValor3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnImpuesto1 = New Global.System.Data.DataColumn("Impuesto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto1)
            Me.columnImpuesto2 = New Global.System.Data.DataColumn("Impuesto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto2)
            Me.columnImpuesto3 = New Global.System.Data.DataColumn("Impuesto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto3)
            Me.columnClass1 = New Global.System.Data.DataColumn("Class1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClass1)
            Me.columnClass2 = New Global.System.Data.DataColumn("Class2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClass2)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnConfirmadoPor = New Global.System.Data.DataColumn("ConfirmadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmadoPor)
            Me.columnValidadoPor = New Global.System.Data.DataColumn("ValidadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidadoPor)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnPrecioCostoSimple = New Global.System.Data.DataColumn("PrecioCostoSimple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoSimple)
            Me.columnPrecioCostoTotalSimple = New Global.System.Data.DataColumn("PrecioCostoTotalSimple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoTotalSimple)
            Me.columnPrecioCostoIVASimple = New Global.System.Data.DataColumn("PrecioCostoIVASimple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoIVASimple)
            Me.columnPrecioCostoDescuentoSimple = New Global.System.Data.DataColumn("PrecioCostoDescuentoSimple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCostoDescuentoSimple)
            Me.columnTasaIEPS = New Global.System.Data.DataColumn("TasaIEPS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIEPS)
            Me.columnIEPS = New Global.System.Data.DataColumn("IEPS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPS)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn("RetencionISR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnSQLQuery = New Global.System.Data.DataColumn("SQLQuery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQLQuery)
            Me.columnIDRef = New Global.System.Data.DataColumn("IDRef", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRef)
            Me.columnIDPromo = New Global.System.Data.DataColumn("IDPromo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPromo)
            Me.columnPromedioSaldoPesos = New Global.System.Data.DataColumn("PromedioSaldoPesos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromedioSaldoPesos)
            Me.columnPromedioCosto = New Global.System.Data.DataColumn("PromedioCosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromedioCosto)
            Me.columnIDProductoParent = New Global.System.Data.DataColumn("IDProductoParent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProductoParent)
            Me.columnIDObra = New Global.System.Data.DataColumn("IDObra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDObra)
            Me.columnIDProductoActivoFijo = New Global.System.Data.DataColumn("IDProductoActivoFijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProductoActivoFijo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.ReadOnly = True
            Me.columnID.Unique = True
            Me.columnIDProducto.MaxLength = 50
            Me.columnMoneda.MaxLength = 50
            Me.columnConceptoAdic.MaxLength = 50
            Me.columnImporteCosto.ReadOnly = True
            Me.columnImporteCostoTotal.ReadOnly = True
            Me.columnImporteVenta.ReadOnly = True
            Me.columnImporteVentaTotal.ReadOnly = True
            Me.columnLote.MaxLength = 50
            Me.columnLoteRef.MaxLength = 50
            Me.columnArea.MaxLength = 50
            Me.columnImporteCostoIVA.ReadOnly = True
            Me.columnImporteCostoConDescuento.ReadOnly = True
            Me.columnAlmacen.MaxLength = 50
            Me.columnImporteCostoTotalBruto.ReadOnly = True
            Me.columnNumeroSerie.MaxLength = 50
            Me.columnNumeroParte.MaxLength = 50
            Me.columnU_ID.MaxLength = 50
            Me.columnImporteVentaIVA.ReadOnly = True
            Me.columnImporteVentaConDescuento.ReadOnly = True
            Me.columnClass1.MaxLength = 50
            Me.columnClass2.MaxLength = 50
            Me.columnConfirmadoPor.MaxLength = 50
            Me.columnValidadoPor.MaxLength = 50
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnPrecioCostoSimple.ReadOnly = True
            Me.columnPrecioCostoTotalSimple.ReadOnly = True
            Me.columnPrecioCostoIVASimple.ReadOnly = True
            Me.columnPrecioCostoDescuentoSimple.ReadOnly = True
            Me.columnSQLQuery.MaxLength = 2147483647
            Me.columnIDProductoParent.MaxLength = 50
            Me.columnIDObra.MaxLength = 50
            Me.columnIDProductoActivoFijo.MaxLength = 50
            Me.columnPurchaseInt1 = New Global.System.Data.DataColumn("PurchaseInt1", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseInt1)
            Me.columnPurchaseText1 = New Global.System.Data.DataColumn("PurchaseText1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseText1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDetalleComprasRow() As DetalleComprasRow2
            Return CType(Me.NewRow,DetalleComprasRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetalleComprasRow2(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetalleComprasRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExtendedProperties()
            Me.columnImporteCosto.Expression = ""
            Me.columnImporteCostoTotal.Expression = ""
            Me.columnImporteVenta.Expression = ""
            Me.columnImporteVentaTotal.Expression = ""
            Me.columnImporteCostoIVA.Expression = ""
            Me.columnImporteCostoConDescuento.Expression = ""
            Me.columnImporteCostoTotalBruto.Expression = ""
            Me.columnImporteVentaIVA.Expression = ""
            Me.columnImporteVentaConDescuento.Expression = ""
            Me.columnPrecioCostoSimple.Expression = ""
            Me.columnPrecioCostoTotalSimple.Expression = ""
            Me.columnPrecioCostoIVASimple.Expression = ""
            Me.columnPrecioCostoDescuentoSimple.Expression = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetalleComprasRowChangedEvent) Is Nothing) Then
                RaiseEvent DetalleComprasRowChanged(Me, New DetalleComprasRowChangeEvent(CType(e.Row,DetalleComprasRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetalleComprasRowChangingEvent) Is Nothing) Then
                RaiseEvent DetalleComprasRowChanging(Me, New DetalleComprasRowChangeEvent(CType(e.Row,DetalleComprasRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetalleComprasRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetalleComprasRowDeleted(Me, New DetalleComprasRowChangeEvent(CType(e.Row,DetalleComprasRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetalleComprasRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetalleComprasRowDeleting(Me, New DetalleComprasRowChangeEvent(CType(e.Row,DetalleComprasRow2), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDetalleComprasRow(ByVal row As DetalleComprasRow2)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
