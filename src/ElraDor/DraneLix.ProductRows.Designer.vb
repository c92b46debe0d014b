Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class DraneLix
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ProductOrderRow
        Inherits Global.System.Data.DataRow
        
        Private _productOrdersTable As Productos_PedidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFirst() As Date
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Sec_Linea_PedidoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Linea_Pedido' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Sec_Linea_PedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFirst() As String
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Cliente' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberFirst() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_ProveedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Proveedor' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_ProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFirst() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_ProductoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSecond() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_Producto_SombraColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto_Sombra' en la tabla 'Productos_Pedidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_Producto_SombraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountThird() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_Producto_ArticuloColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto_Articulo' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_Producto_ArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFourth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_Producto_Articulo_ClienteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto_Articulo_Cliente' en la tabla 'Productos_Pedido"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_Producto_Articulo_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberSecond() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_AlmacenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Almacen' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_AlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberThird() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Unidades_ExpedidasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Unidades_Expedidas' en la tabla 'Productos_Pedidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Unidades_ExpedidasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberFourth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_Pedido_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Pedido_Cliente' en la tabla 'Productos_Pedidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_Pedido_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberFifth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Det_HistorialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Det_Historial' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Det_HistorialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberSixth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Det_Historial_DelegacionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Det_Historial_Delegacion' en la tabla 'Productos_Pedidos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Det_Historial_DelegacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberSeventh() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Est_Det_PedidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Est_Det_Pedido' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Est_Det_PedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberEighth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Sec_PedidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Pedido' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Sec_PedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberNinth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Sec_Trazabilidad_EscandallosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Trazabilidad_Escandallos' en la tabla 'Productos_Pedido"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Sec_Trazabilidad_EscandallosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberTenth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Sec_Trazabilidad_TransformacionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Trazabilidad_Transformaciones' en la tabla 'Productos_P"& _ 
                            "edidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Sec_Trazabilidad_TransformacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberEleventh() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Sec_Linea_AlbaranColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Linea_Albaran' en la tabla 'Productos_Pedidos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Sec_Linea_AlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberTwelfth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Linea_PrevisionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Linea_Previsiones' en la tabla 'Productos_Pedidos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Linea_PrevisionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFifth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Pendiente_Real_DatosPenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pendiente_Real_DatosPen' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Pendiente_Real_DatosPenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSixth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.OcupadoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ocupado' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.OcupadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSeventh() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.PrecioCosteUltimaCompraColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosteUltimaCompra' en la tabla 'Productos_Pedidos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.PrecioCosteUltimaCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountEighth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.PrecioCosteMedioComprasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosteMedioCompras' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.PrecioCosteMedioComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountNinth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.PrecioCosteMedioAlmacenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosteMedioAlmacen' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.PrecioCosteMedioAlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountTenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.PrecioCosteUltimoAlmacenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosteUltimoAlmacen' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.PrecioCosteUltimoAlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountEleventh() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.PrecioCosteSinGastosAlmacenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosteSinGastosAlmacen' en la tabla 'Productos_Pedidos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.PrecioCosteSinGastosAlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountTwelfth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.PrecioCosteSinGastosComprasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosteSinGastosCompras' en la tabla 'Productos_Pedidos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.PrecioCosteSinGastosComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountThirteenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Importe_BrutoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Bruto' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Importe_BrutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFourteenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Importe_NetoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Neto' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Importe_NetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateSecond() As Date
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.FechaServidoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaServido' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.FechaServidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextSecond() As String
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Cod_Producto_ABCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto_ABC' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Cod_Producto_ABCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberThirteenth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Est_AjusteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Est_Ajuste' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Est_AjusteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateThird() As Date
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.FechaRecepcionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaRecepcion' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.FechaRecepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateFourth() As Date
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.FechaEntralmacenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaEntralmacen' en la tabla 'Productos_Pedidos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.FechaEntralmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountFifteenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.EscandallosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Escandallos' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.EscandallosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSixteenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.AcumuladosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Acumulados' en la tabla 'Productos_Pedidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.AcumuladosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberFourteenth() As Integer
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Sec_Cierre_DiarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Cierre_Diario' en la tabla 'Productos_Pedidos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Sec_Cierre_DiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountSeventeenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Acumulados_InventarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Acumulados_Inventario' en la tabla 'Productos_Pedidos' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Acumulados_InventarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountEighteenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Escandallos_InventarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Escandallos_Inventario' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Escandallos_InventarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountNineteenth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Importe_Neto_AtributosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Neto_Atributos' en la tabla 'Productos_Pedidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Importe_Neto_AtributosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountTwentieth() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Importe_Neto_sin_AtributosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Neto_sin_Atributos' en la tabla 'Productos_Pedidos' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Importe_Neto_sin_AtributosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmountTwentyFirst() As Double
            Get
                Try 
                    Return CType(Me(Me._productOrdersTable.Importe_Bruto_sin_AtributosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Bruto_sin_Atributos' en la tabla 'Productos_Pedidos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productOrdersTable.Importe_Bruto_sin_AtributosColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ProductEquivalenceRow
        Inherits Global.System.Data.DataRow
        
        Private _productEquivalencesTable As Productos_EquivalenciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._productEquivalencesTable = CType(Me.Table,Productos_EquivalenciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOne() As Integer
            Get
                Return CType(Me(Me._productEquivalencesTable.Cod_EquivalenciaColumn),Integer)
            End Get
            Set
                Me(Me._productEquivalencesTable.Cod_EquivalenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextOne() As String
            Get
                Try 
                    Return CType(Me(Me._productEquivalencesTable.Cod_ProductoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_ProductoOrigen' en la tabla 'Productos_Equivalencias' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productEquivalencesTable.Cod_ProductoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberTwo() As Integer
            Get
                Try 
                    Return CType(Me(Me._productEquivalencesTable.Sec_Linea_OrigenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sec_Linea_Origen' en la tabla 'Productos_Equivalencias' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._productEquivalencesTable.Sec_Linea_OrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextTwo() As String
            Get
                Try 
                    Return CType(Me(Me._productEquivalencesTable.Cod_Producto_OriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto_Original' en la tabla 'Productos_Equivalencias'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productEquivalencesTable.Cod_Producto_OriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextThree() As String
            Get
                Try 
                    Return CType(Me(Me._productEquivalencesTable.Cod_Producto_DestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Producto_Destino' en la tabla 'Productos_Equivalencias'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productEquivalencesTable.Cod_Producto_DestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextFour() As String
            Get
                Try 
                    Return CType(Me(Me._productEquivalencesTable.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' en la tabla 'Productos_Equivalencias' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._productEquivalencesTable.DescripcionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
