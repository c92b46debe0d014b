Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class EngineerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CaracteristicasRow
        Inherits Global.System.Data.DataRow
        
        Private _featureTable As TiposProductos_CaracteristicasDataTable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeatureCode() As String
            Get
                Try 
                    Return CType(Me(Me._featureTable.TipoProductoNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoNombre' en la tabla 'TiposProductos_Caracteristica"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._featureTable.TipoProductoNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FeatureName() As String
            Get
                Try 
                    Return CType(Me(Me._featureTable.TipoProductoCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoCodigo' en la tabla 'TiposProductos_Caracteris"& _ 
                            "ticas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._featureTable.TipoProductoCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FeatureDescription() As String
            Get
                Try 
                    Return CType(Me(Me._featureTable.TipoProductoIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoId' en la tabla 'TiposProductos_Caracteristica"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._featureTable.TipoProductoIdColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class ProductTypeRow
        Inherits Global.System.Data.DataRow
        
        Private _productTypeTable As TiposProductosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._productTypeTable = CType(Me.Table,TiposProductosDataTable)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeId() As Integer
            Get
                Return CType(Me(Me._productTypeTable.TipoProductoIdColumn),Integer)
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeName() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoNombre' en la tabla 'TiposProductos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoNombreColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeCode() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoCodigo' en la tabla 'TiposProductos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeDescription() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoFechaCreacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoFechaCreacion' en la tabla 'TiposProductos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoFechaCreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeRate() As Double
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoRecetarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoRecetario' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoRecetarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeMinimum() As Double
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoPlatilloColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoPlatillo' en la tabla 'TiposProductos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoPlatilloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeMaximum() As Double
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoProductoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoProducto' en la tabla 'TiposProductos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeMultiplier() As Double
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoCategoriaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoCategoria' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoCategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeCategory() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoCodBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoCodBarras' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoCodBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeGroup() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoTaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoTara' en la tabla 'TiposProductos' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoTaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeSymbol() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoVendidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoVendido' en la tabla 'TiposProductos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoVendidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeUnit() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoCompradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoComprado' en la tabla 'TiposProductos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoCompradoColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeNotes() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoReciclableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoReciclable' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoReciclableColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeReference() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoRetornableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoRetornable' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoRetornableColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeOwner() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoTieneIepsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoTieneIeps' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoTieneIepsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeStatus() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoAplicaPropinasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoAplicaPropinas' en la tabla 'TiposProductos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoAplicaPropinasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeAlias() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoImprimirTicketsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoImprimirTickets' en la tabla 'TiposProductos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoImprimirTicketsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTypeActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoRecetaOpcionalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoRecetaOpcional' en la tabla 'TiposProductos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoRecetaOpcionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTypeTaxable() As Boolean
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoPermitirDevolucionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoPermitirDevoluciones' en la tabla 'TiposProduct"& _ 
                            "os' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoPermitirDevolucionesColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsTypeDefault() As Boolean
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoSeCaducaNumeroSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoSeCaducaNumeroSerie' en la tabla 'TiposProducto"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoSeCaducaNumeroSerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTypeVisible() As Boolean
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoEsClaveProductoSatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoEsClaveProductoSat' en la tabla 'TiposProductos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoEsClaveProductoSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTypeLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoPorcentajeDesMaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoPorcentajeDesMax' en la tabla 'TiposProductos' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoPorcentajeDesMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeLabel() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoUnidadMedidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoUnidadMedida' en la tabla 'TiposProductos' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoUnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeAbbreviation() As String
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoVendeCajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoVendeCaja' en la tabla 'TiposProductos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoVendeCajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeLimit() As Double
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoCostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoCosto' en la tabla 'TiposProductos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeFactor() As Double
            Get
                Try 
                    Return CType(Me(Me._productTypeTable.TipoProductoPorcentajeUtilidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoProductoPorcentajeUtilidad' en la tabla 'TiposProductos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._productTypeTable.TipoProductoPorcentajeUtilidadColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class CashWithdrawalCutRow
        Inherits Global.System.Data.DataRow
        
        Private _withdrawalCutTable As CortesCajaRetirosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._withdrawalCutTable = CType(Me.Table,CortesCajaRetirosDataTable)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutId() As Integer
            Get
                Return CType(Me(Me._withdrawalCutTable.CorteRetiroIdColumn),Integer)
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CutNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroEmpresaIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroEmpresaId' en la tabla 'CortesCajaRetiros' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroEmpresaIdColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutDate() As Date
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroFechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroFecha' en la tabla 'CortesCajaRetiros' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CutOperator() As String
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroUsuario' en la tabla 'CortesCajaRetiros' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CutAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroMontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroMonto' en la tabla 'CortesCajaRetiros' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroMontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CutNote() As String
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroEfectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroEfectivo' en la tabla 'CortesCajaRetiros' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroEfectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CutStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroFechaCreacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroFechaCreacion' en la tabla 'CortesCajaRetiros' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroFechaCreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CutTerminal() As String
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroTerminal' en la tabla 'CortesCajaRetiros' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me._withdrawalCutTable.CorteRetiroFechaActualizacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CorteRetiroFechaActualizacion' en la tabla 'CortesCajaRetir"& _ 
                            "os' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._withdrawalCutTable.CorteRetiroFechaActualizacionColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ProductPackageRow
        Inherits Global.System.Data.DataRow
        
        Private _packageTable As Productos_PaquetesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._packageTable = CType(Me.Table,Productos_PaquetesDataTable)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageId() As Integer
            Get
                Return CType(Me(Me._packageTable.ProductoPaqueteIdColumn),Integer)
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteIdColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageName() As String
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteDevolucionPrecioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteDevolucionPrecio' en la tabla 'Productos_Pa"& _ 
                            "quetes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteDevolucionPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageCode() As String
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteMonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteMoneda' en la tabla 'Productos_Paquetes' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteMonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PackagePrice() As Double
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaquetePrecioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaquetePrecio' en la tabla 'Productos_Paquetes' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaquetePrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PackageDescription() As String
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteReferencia' en la tabla 'Productos_Paquetes'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageSku() As String
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteAplicacionPrecioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteAplicacionPrecio' en la tabla 'Productos_Paq"& _ 
                            "uetes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteAplicacionPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PackageBarcode() As String
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteProductoIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteProductoId' en la tabla 'Productos_Paquetes"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteProductoIdColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageQuantity() As Integer
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteCantidad' en la tabla 'Productos_Paquetes' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PackageSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me._packageTable.ProductoPaqueteConfiguracionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProductoPaqueteConfiguracion' en la tabla 'Productos_Paquet"& _ 
                            "es' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._packageTable.ProductoPaqueteConfiguracionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
