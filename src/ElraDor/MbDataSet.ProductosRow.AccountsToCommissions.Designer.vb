Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ProductosRow
        Inherits Global.System.Data.DataRow
        
        Private tableProductos As ProductosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.NValor2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la NValor2 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.NValor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaAlmacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CuentaAlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la CuentaAlmacen columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CuentaAlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaCosto() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CuentaCostoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la CuentaCosto columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CuentaCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaDepreciacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CuentaDepreciacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la CuentaDepreciacion columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CuentaDepreciacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaIngresos() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CuentaIngresosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la CuentaIngresos columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CuentaIngresosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaDescuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CuentaDescuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la CuentaDescuento columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CuentaDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.NValor3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la NValor3 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.NValor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.NValor4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la NValor4 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.NValor4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.NValor5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la NValor5 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.NValor5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.NValor6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la NValor6 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.NValor6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Campo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Campo1 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Campo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Campo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Campo2 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Campo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Campo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Campo3 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Campo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Campo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Campo4 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Campo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo5() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Campo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Campo5 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Campo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo6() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Campo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Campo6 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Campo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PresentacionUnidad() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PresentacionUnidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la PresentacionUnidad columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PresentacionUnidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Equivalente1Presentacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Equivalente1PresentacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Equivalente1Presentacion columna, porque es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Equivalente1PresentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Equivalente1Unidad() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Equivalente1UnidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Equivalente1Unidad columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Equivalente1UnidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Equivalente2Presentacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Equivalente2PresentacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Equivalente2Presentacion columna, porque es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Equivalente2PresentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Equivalente2Unidad() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Equivalente2UnidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Equivalente2Unidad columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Equivalente2UnidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Clase() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ClaseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Clase columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ClaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grupo() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.GrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Grupo columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.GrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoBarraAuto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CodigoBarraAutoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la CodigoBarraAuto columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CodigoBarraAutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Web_Mostrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Web_MostrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Web_Mostrar columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Web_MostrarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Web_Oferta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Web_OfertaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Web_Oferta columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Web_OfertaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SAT_ClaveProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.SAT_ClaveProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la SAT_ClaveProducto columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.SAT_ClaveProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SAT_ClaveUnidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.SAT_ClaveUnidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la SAT_ClaveUnidad columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.SAT_ClaveUnidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Color columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talla() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TallaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la Talla columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TallaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoBarraAuto2() As Integer
            Get
                Return CType(Me(Me.tableProductos.CodigoBarraAuto2Column),Integer)
            End Get
            Set
                Me(Me.tableProductos.CodigoBarraAuto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.EstadoProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la EstadoProducto columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.EstadoProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonedaBase() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.MonedaBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la MonedaBase columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.MonedaBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaseSistema() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ClaseSistemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ClaseSistema columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ClaseSistemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PFactorMonedero() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PFactorMonederoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la PFactorMonedero columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PFactorMonederoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonederoDescuentoAdicional() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.MonederoDescuentoAdicionalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la MonederoDescuentoAdicional columna, porque es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.MonederoDescuentoAdicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonederoDescuentoTiposProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.MonederoDescuentoTiposProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la MonederoDescuentoTiposProducto columna, porque "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.MonederoDescuentoTiposProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonederoDescuentoIDProductos() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.MonederoDescuentoIDProductosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la MonederoDescuentoIDProductos columna, porque e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.MonederoDescuentoIDProductosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComisionVenta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ComisionVenta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ComisionVenta1 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ComisionVenta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComisionVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ComisionVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ComisionVenta2 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ComisionVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComisionVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ComisionVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ComisionVenta3 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ComisionVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComisionVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ComisionVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ComisionVenta4 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ComisionVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComisionVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ComisionVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ComisionVenta5 columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ComisionVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioPublico() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PrecioPublicoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la PrecioPublico columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PrecioPublicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NombreAlternativoFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.NombreAlternativoFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la NombreAlternativoFactura columna, porque es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.NombreAlternativoFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonedaBaseCompra() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.MonedaBaseCompraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la MonedaBaseCompra columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.MonedaBaseCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ModoCotizacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ModoCotizacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la ModoCotizacion columna, porque es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ModoCotizacionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
