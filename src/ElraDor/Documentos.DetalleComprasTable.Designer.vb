Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetalleComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleComprasRow2)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDProducto As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecioCosto As Global.System.Data.DataColumn
        
        Private columnPrecioVenta As Global.System.Data.DataColumn
        
        Private columnTasaIVA As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnMerma As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnTIEPS As Global.System.Data.DataColumn
        
        Private columnImporteTotal As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnConceptoAdic As Global.System.Data.DataColumn
        
        Private columnImporteCosto As Global.System.Data.DataColumn
        
        Private columnImporteCostoTotal As Global.System.Data.DataColumn
        
        Private columnImporteVenta As Global.System.Data.DataColumn
        
        Private columnImporteVentaTotal As Global.System.Data.DataColumn
        
        Private columnLote As Global.System.Data.DataColumn
        
        Private columnLoteRef As Global.System.Data.DataColumn
        
        Private columnLoteExistencia As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnFechaCaducidad As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnImporteCostoIVA As Global.System.Data.DataColumn
        
        Private columnImporteCostoConDescuento As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnFactor As Global.System.Data.DataColumn
        
        Private columnImporteCostoTotalBruto As Global.System.Data.DataColumn
        
        Private columnNumeroSerie As Global.System.Data.DataColumn
        
        Private columnNumeroParte As Global.System.Data.DataColumn
        
        Private columnPorcDescuento As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnImporteVentaIVA As Global.System.Data.DataColumn
        
        Private columnImporteVentaConDescuento As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnImpuesto1 As Global.System.Data.DataColumn
        
        Private columnImpuesto2 As Global.System.Data.DataColumn
        
        Private columnImpuesto3 As Global.System.Data.DataColumn
        
        Private columnClass1 As Global.System.Data.DataColumn
        
        Private columnClass2 As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnConfirmadoPor As Global.System.Data.DataColumn
        
        Private columnValidadoPor As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnPrecioCostoSimple As Global.System.Data.DataColumn
        
        Private columnPrecioCostoTotalSimple As Global.System.Data.DataColumn
        
        Private columnPrecioCostoIVASimple As Global.System.Data.DataColumn
        
        Private columnPrecioCostoDescuentoSimple As Global.System.Data.DataColumn
        
        Private columnTasaIEPS As Global.System.Data.DataColumn
        
        Private columnIEPS As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnRetencionISR As Global.System.Data.DataColumn
        
        Private columnSQLQuery As Global.System.Data.DataColumn
        
        Private columnIDRef As Global.System.Data.DataColumn
        
        Private columnIDPromo As Global.System.Data.DataColumn
        
        Private columnPromedioSaldoPesos As Global.System.Data.DataColumn
        
        Private columnPromedioCosto As Global.System.Data.DataColumn
        
        Private columnIDProductoParent As Global.System.Data.DataColumn
        
        Private columnIDObra As Global.System.Data.DataColumn
        
        Private columnIDProductoActivoFijo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDetalleComprasRow( _
                    ByVal IDProducto As String,  _
                    ByVal Cantidad As Double,  _
                    ByVal PrecioCosto As Double,  _
                    ByVal PrecioVenta As Double,  _
                    ByVal TasaIVA As Double,  _
                    ByVal Descuento As Double,  _
                    ByVal Merma As Double,  _
                    ByVal TipoMovimiento As Integer,  _
                    ByVal parentDocumentosRow As DocumentosRow2,  _
                    ByVal TIEPS As Double,  _
                    ByVal ImporteTotal As Double,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Moneda As String,  _
                    ByVal ConceptoAdic As String,  _
                    ByVal Lote As String,  _
                    ByVal LoteRef As String,  _
                    ByVal LoteExistencia As Double,  _
                    ByVal Fecha As Date,  _
                    ByVal FechaCaducidad As Date,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Area As String,  _
                    ByVal Estado As Integer,  _
                    ByVal Almacen As String,  _
                    ByVal Precio As Double,  _
                    ByVal Factor As Double,  _
                    ByVal NumeroSerie As String,  _
                    ByVal NumeroParte As String,  _
                    ByVal PorcDescuento As Double,  _
                    ByVal U_ID As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal NValor3 As Double,  _
                    ByVal Impuesto1 As Double,  _
                    ByVal Impuesto2 As Double,  _
                    ByVal Impuesto3 As Double,  _
                    ByVal Class1 As String,  _
                    ByVal Class2 As String,  _
                    ByVal IVA As Double,  _
                    ByVal ConfirmadoPor As String,  _
                    ByVal ValidadoPor As String,  _
                    ByVal Observaciones As String,  _
                    ByVal PrecioCostoSimple As Double,  _
                    ByVal PrecioCostoTotalSimple As Double,  _
                    ByVal PrecioCostoIVASimple As Double,  _
                    ByVal PrecioCostoDescuentoSimple As Double,  _
                    ByVal SQLQuery As String,  _
                    ByVal IDRef As Integer,  _
                    ByVal IDPromo As Integer,  _
                    ByVal PromedioSaldoPesos As Double,  _
                    ByVal PromedioCosto As Double,  _
                    ByVal IDProductoParent As String,  _
                    ByVal IDObra As String,  _
                    ByVal IDProductoActivoFijo As String) As DetalleComprasRow2
            Dim rowDetalleComprasRow As DetalleComprasRow2 = CType(Me.NewRow,DetalleComprasRow2)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDProducto, Cantidad, PrecioCosto, PrecioVenta, TasaIVA, Descuento, Merma, TipoMovimiento, Nothing, TIEPS, ImporteTotal, TipoCambio, Moneda, ConceptoAdic, Nothing, Nothing, Nothing, Nothing, Lote, LoteRef, LoteExistencia, Fecha, FechaCaducidad, NumSuc, Area, Estado, Nothing, Nothing, Almacen, Precio, Factor, Nothing, NumeroSerie, NumeroParte, PorcDescuento, U_ID, Nothing, Nothing, NValor1, NValor2, NValor3, Impuesto1, Impuesto2, Impuesto3, Class1, Class2, IVA, ConfirmadoPor, ValidadoPor, Observaciones, PrecioCostoSimple, PrecioCostoTotalSimple, PrecioCostoIVASimple, PrecioCostoDescuentoSimple, Nothing, Nothing, Nothing, Nothing, SQLQuery, IDRef, IDPromo, PromedioSaldoPesos, PromedioCosto, IDProductoParent, IDObra, IDProductoActivoFijo}
            If (Not (parentDocumentosRow) Is Nothing) Then
                columnValuesArray(9) = parentDocumentosRow(0)
            End If
            rowDetalleComprasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetalleComprasRow)
            Return rowDetalleComprasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As DetalleComprasRow2
            Return CType(Me.Rows.Find(New Object() {ID}),DetalleComprasRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetalleComprasDataTable = CType(MyBase.Clone,DetalleComprasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetalleComprasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDProducto = MyBase.Columns("IDProducto")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecioCosto = MyBase.Columns("PrecioCosto")
            Me.columnPrecioVenta = MyBase.Columns("PrecioVenta")
            Me.columnTasaIVA = MyBase.Columns("TasaIVA")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnMerma = MyBase.Columns("Merma")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnTIEPS = MyBase.Columns("TIEPS")
            Me.columnImporteTotal = MyBase.Columns("ImporteTotal")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnConceptoAdic = MyBase.Columns("ConceptoAdic")
            Me.columnImporteCosto = MyBase.Columns("ImporteCosto")
            Me.columnImporteCostoTotal = MyBase.Columns("ImporteCostoTotal")
            Me.columnImporteVenta = MyBase.Columns("ImporteVenta")
            Me.columnImporteVentaTotal = MyBase.Columns("ImporteVentaTotal")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnLoteRef = MyBase.Columns("LoteRef")
            Me.columnLoteExistencia = MyBase.Columns("LoteExistencia")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnFechaCaducidad = MyBase.Columns("FechaCaducidad")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnImporteCostoIVA = MyBase.Columns("ImporteCostoIVA")
            Me.columnImporteCostoConDescuento = MyBase.Columns("ImporteCostoConDescuento")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnImporteCostoTotalBruto = MyBase.Columns("ImporteCostoTotalBruto")
            Me.columnNumeroSerie = MyBase.Columns("NumeroSerie")
            Me.columnNumeroParte = MyBase.Columns("NumeroParte")
            Me.columnPorcDescuento = MyBase.Columns("PorcDescuento")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnImporteVentaIVA = MyBase.Columns("ImporteVentaIVA")
            Me.columnImporteVentaConDescuento = MyBase.Columns("ImporteVentaConDescuento")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnNValor3 = MyBase.Columns("NValor3")
            Me.columnImpuesto1 = MyBase.Columns("Impuesto1")
            Me.columnImpuesto2 = MyBase.Columns("Impuesto2")
            Me.columnImpuesto3 = MyBase.Columns("Impuesto3")
            Me.columnClass1 = MyBase.Columns("Class1")
            Me.columnClass2 = MyBase.Columns("Class2")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnConfirmadoPor = MyBase.Columns("ConfirmadoPor")
            Me.columnValidadoPor = MyBase.Columns("ValidadoPor")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnPrecioCostoSimple = MyBase.Columns("PrecioCostoSimple")
            Me.columnPrecioCostoTotalSimple = MyBase.Columns("PrecioCostoTotalSimple")
            Me.columnPrecioCostoIVASimple = MyBase.Columns("PrecioCostoIVASimple")
            Me.columnPrecioCostoDescuentoSimple = MyBase.Columns("PrecioCostoDescuentoSimple")
            Me.columnTasaIEPS = MyBase.Columns("TasaIEPS")
            Me.columnIEPS = MyBase.Columns("IEPS")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnRetencionISR = MyBase.Columns("RetencionISR")
            Me.columnSQLQuery = MyBase.Columns("SQLQuery")
            Me.columnIDRef = MyBase.Columns("IDRef")
            Me.columnIDPromo = MyBase.Columns("IDPromo")
            Me.columnPromedioSaldoPesos = MyBase.Columns("PromedioSaldoPesos")
            Me.columnPromedioCosto = MyBase.Columns("PromedioCosto")
            Me.columnIDProductoParent = MyBase.Columns("IDProductoParent")
            Me.columnIDObra = MyBase.Columns("IDObra")
            Me.columnIDProductoActivoFijo = MyBase.Columns("IDProductoActivoFijo")
            Me.columnPurchaseInt1 = MyBase.Columns("PurchaseInt1")
            Me.columnPurchaseText1 = MyBase.Columns("PurchaseText1")
        End Sub
        
    End Class
    
End Class
End Namespace
