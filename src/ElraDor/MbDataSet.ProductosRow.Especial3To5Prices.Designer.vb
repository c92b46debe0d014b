Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ProductosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta9' de la tabla 'Producto' es DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta10' de la tabla 'Producto' es "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMayoreo() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoMayoreoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMayoreo' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoMayoreoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMayoreoEspecial1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoMayoreoEspecial1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMayoreoEspecial1' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoMayoreoEspecial1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMayoreoEspecial2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoMayoreoEspecial2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMayoreoEspecial2' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoMayoreoEspecial2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMayoreoEspecial3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoMayoreoEspecial3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMayoreoEspecial3' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoMayoreoEspecial3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMayoreoEspecial4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoMayoreoEspecial4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMayoreoEspecial4' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoMayoreoEspecial4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta1' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta2' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta3' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta4' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta5' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta6' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta7' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta8' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta9' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4PPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4PPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4PPrecioVenta10' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4PPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta2' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta3' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta4' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta5' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta6' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta7' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta8' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta9' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial4CantidadPPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial4CantidadPPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial4CantidadPPrecioVenta10' de la tabla 'Producto' es D"& _ 
                            "BNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial4CantidadPPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMayoreoEspecial5() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoMayoreoEspecial5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMayoreoEspecial5' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoMayoreoEspecial5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta1' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta2' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta3' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta4' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta5' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta6' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta7' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta8' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta9' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5PPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5PPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5PPrecioVenta10' de la tabla 'Producto' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5PPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta2' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta3' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta4' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta5' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta6' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta7' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta8' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial5CantidadPPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial5CantidadPPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial5CantidadPPrecioVenta9' de la tabla 'Producto' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial5CantidadPPrecioVenta9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
