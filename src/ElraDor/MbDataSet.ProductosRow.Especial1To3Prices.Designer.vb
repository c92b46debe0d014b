Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta2' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta3' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta4' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta5' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta6' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta7' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta8' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta9' de la tabla 'Productos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1CantidadPPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1CantidadPPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial1CantidadPPrecioVenta10' de la tabla 'Productos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1CantidadPPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta1' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta2' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta3' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta4' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta5' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta6' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta7' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta8' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta9' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2PPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2PPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2PPrecioVenta10' de la tabla 'Productos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2PPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta2' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta3' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta4' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta5' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta6' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta7' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta8' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta9' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial2CantidadPPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial2CantidadPPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial2CantidadPPrecioVenta10' de la tabla 'Productos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial2CantidadPPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta1' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta2' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta3' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta4' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta5' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta6' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta7' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta8' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta9' de la tabla 'Productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3PPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3PPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3PPrecioVenta10' de la tabla 'Productos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3PPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta2' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta3' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta4' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta5' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta6' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta7' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial3CantidadPPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial3CantidadPPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Especial3CantidadPPrecioVenta8' de la tabla 'Productos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial3CantidadPPrecioVenta8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
