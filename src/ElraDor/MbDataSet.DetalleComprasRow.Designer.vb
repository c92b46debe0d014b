Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CONFIGURACIONESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONFIGURACIONES As CONFIGURACIONESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetValor2Null()
            Me(Me.tableCONFIGURACIONES.Valor2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsValor3Null() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACIONES.Valor3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetValor3Null()
            Me(Me.tableCONFIGURACIONES.Valor3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class DetalleComprasRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetalleCompras As DetalleComprasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetalleCompras = CType(Me.Table,DetalleComprasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDetalleCompras.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDetalleCompras.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDProducto' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cantidad() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioCosto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioCostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosto' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioVenta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioVentaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioVenta' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioVentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TasaIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TasaIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TasaIVA' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TasaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Descuento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.DescuentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Merma() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.MermaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Merma' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.MermaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMovimiento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TipoMovimientoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMovimiento' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TipoMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDDocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDDocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDDocumento' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TIEPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TIEPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIEPS' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteTotal' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCambio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TipoCambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambio' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.MonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Moneda' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConceptoAdic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ConceptoAdicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConceptoAdic' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ConceptoAdicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteCosto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteCostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCosto' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteCostoTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteCostoTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCostoTotal' en la tabla 'DetalleCompras' es DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteCostoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVenta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteVentaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVenta' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteVentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVentaTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteVentaTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVentaTotal' en la tabla 'DetalleCompras' es DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteVentaTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lote' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LoteRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.LoteRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LoteRef' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.LoteRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LoteExistencia() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.LoteExistenciaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LoteExistencia' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.LoteExistenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaCaducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.FechaCaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCaducidad' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.FechaCaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumSuc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NumSucColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumSuc' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NumSucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Area' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Estado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.EstadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteCostoIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteCostoIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCostoIVA' en la tabla 'DetalleCompras' es DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteCostoIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteCostoConDescuento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteCostoConDescuentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCostoConDescuento' en la tabla 'DetalleCompras' " & _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteCostoConDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Almacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.AlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Almacen' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.AlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Precio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Precio' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Factor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.FactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factor' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteCostoTotalBruto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteCostoTotalBrutoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCostoTotalBruto' en la tabla 'DetalleCompras' es " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteCostoTotalBrutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NumeroSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroSerie' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NumeroSerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroParte() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NumeroParteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroParte' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NumeroParteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorcDescuento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PorcDescuentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcDescuento' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PorcDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property U_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.U_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'U_ID' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVentaIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteVentaIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVentaIVA' en la tabla 'DetalleCompras' es DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteVentaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVentaConDescuento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteVentaConDescuentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVentaConDescuento' en la tabla 'DetalleCompras' " & _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteVentaConDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NValor1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NValor1' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NValor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NValor2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NValor2' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NValor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NValor3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NValor3' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NValor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Impuesto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Impuesto1' en la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Impuesto1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
