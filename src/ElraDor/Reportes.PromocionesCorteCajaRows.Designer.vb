Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Reportes
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ProductosPromocionesGlobalesRow
        Inherits Global.System.Data.DataRow
        
        Private tableProductos_PromocionesGlobales As Productos_PromocionesGlobalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnOne() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnOneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnOne' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnTwo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnTwoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnTwo' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnTwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnThree() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnThreeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnThree' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnThreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnOne() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnOne' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnFour() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnFourColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnFour' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnFourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnFive() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnFiveColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnFive' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnFiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnSix() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnSixColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnSix' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnSixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnSeven() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnSevenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnSeven' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnSevenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnEight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DoubleColumnEightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoubleColumnEight' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DoubleColumnEightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnTwo() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnTwoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnTwo' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnTwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnThree() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnThreeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnThree' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnThreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnFour() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnFourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnFour' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnFourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnFive() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnFiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnFive' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnFiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntColumnOne() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.IntColumnOneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IntColumnOne' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.IntColumnOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnSix() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnSixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnSix' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnSixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnSeven() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnSevenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnSeven' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnSevenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntColumnTwo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.IntColumnTwoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IntColumnTwo' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.IntColumnTwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntColumnThree() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.IntColumnThreeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IntColumnThree' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.IntColumnThreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnOne() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnOneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnOne' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnTwo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnTwoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnTwo' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnTwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnThree() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnThreeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnThree' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnThreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnFour() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnFourColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnFour' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnFourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnFive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnFiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnFive' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnFiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnSix() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnSixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnSix' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnSixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolColumnSeven() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.BoolColumnSevenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BoolColumnSeven' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.BoolColumnSevenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntColumnFour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.IntColumnFourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IntColumnFour' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.IntColumnFourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnEight() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.StringColumnEightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StringColumnEight' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.StringColumnEightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateTimeColumnOne() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DateTimeColumnOneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DateTimeColumnOne' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DateTimeColumnOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateTimeColumnTwo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProductos_PromocionesGlobales.DateTimeColumnTwoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DateTimeColumnTwo' de la tabla 'Productos_PromocionesGlobales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos_PromocionesGlobales.DateTimeColumnTwoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class VentasCorteCajaRow
        Inherits Global.System.Data.DataRow
        
        Private _ventasCorteCajaTable As Ventas_CorteCajaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._ventasCorteCajaTable = CType(Me.Table,Ventas_CorteCajaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntColumnOne() As Integer
            Get
                Return CType(Me(Me._ventasCorteCajaTable.ConsecutivoCajaColumn),Integer)
            End Get
            Set
                Me(Me._ventasCorteCajaTable.ConsecutivoCajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateTimeColumnOne() As Date
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.FechaGeneracionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaGeneracion' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.FechaGeneracionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnOne() As String
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.SucursalNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SucursalNombre' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.SucursalNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringColumnTwo() As String
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.ElaboradoPor_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ElaboradoPor_Nombre' de la tabla 'Ventas_CorteCaja' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.ElaboradoPor_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnOne() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.MontoAperturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoApertura' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.MontoAperturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnTwo() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.Abono_EfectivoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono_Efectivo' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.Abono_EfectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnThree() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.Abono_CreditoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono_Credito' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.Abono_CreditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnFour() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.Abono_ChequeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono_Cheque' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.Abono_ChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnFive() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.Abono_MonederoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono_Monedero' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.Abono_MonederoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnSix() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.Abono_TransferenciaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono_Transferencia' de la tabla 'Ventas_CorteCaja' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.Abono_TransferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnSeven() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.Abono_ValesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono_Vales' de la tabla 'Ventas_CorteCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.Abono_ValesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnEight() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.FondoFijo_EntradasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FondoFijo_Entradas' de la tabla 'Ventas_CorteCaja' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.FondoFijo_EntradasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnNine() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.FondoFijo_SalidasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FondoFijo_Salidas' de la tabla 'Ventas_CorteCaja' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.FondoFijo_SalidasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnTen() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.EfectivoCancelacionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EfectivoCancelaciones' de la tabla 'Ventas_CorteCaja' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.EfectivoCancelacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnEleven() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.ChequeCancelacionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ChequeCancelaciones' de la tabla 'Ventas_CorteCaja' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.ChequeCancelacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnTwelve() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.TCreditoCancelacionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TCreditoCancelaciones' de la tabla 'Ventas_CorteCaja' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.TCreditoCancelacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnThirteen() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.TDebitoCancelacionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TDebitoCancelaciones' de la tabla 'Ventas_CorteCaja' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.TDebitoCancelacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleColumnFourteen() As Double
            Get
                Try 
                    Return CType(Me(Me._ventasCorteCajaTable.MonederoCancelacionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MonederoCancelaciones' de la tabla 'Ventas_CorteCaja' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._ventasCorteCajaTable.MonederoCancelacionesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
