Option Strict Off
Option Explicit On

Namespace ElraDor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RelacionesRow
        Inherits Global.System.Data.DataRow
        
        Private _relacionesTable As RelacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextA() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextB() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.Numero_ReservaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.Numero_ReservaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextC() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextD() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.FechaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextE() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.Fecha1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.Fecha1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextF() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.HoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.HoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextG() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.EquipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.EquipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextH() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.CodTextoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.CodTextoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextI() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.ComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.ComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextJ() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.UsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesIntA() As Integer
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.N_UsuarioCambioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.N_UsuarioCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesTextK() As String
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.EstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesDoubleA() As Double
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.Cantidad_DiasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.Cantidad_DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelacionesDoubleB() As Double
            Get
                Try 
                    Return CType(Me(Me._relacionesTable.Cantidad_ReservaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._relacionesTable.Cantidad_ReservaColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class EstadoCuentaRow
        Inherits Global.System.Data.DataRow
        
        Private _estadoCuentaTable As EstadoCuentaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal builder As Global.System.Data.DataRowBuilder)
            MyBase.New(builder)
            Me._estadoCuentaTable = CType(Me.Table,EstadoCuentaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntA() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntB() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntC() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntD() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextA() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaDateA() As Date
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaDateAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaDateAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntE() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextB() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntF() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextC() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextD() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntG() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextE() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaDoubleA() As Double
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaDoubleAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaDoubleAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaDoubleB() As Double
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaDoubleBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaDoubleBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextF() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntH() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntI() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaIntJ() As Integer
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaIntJColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaIntJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextG() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextH() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaDoubleC() As Double
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaDoubleCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaDoubleCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextI() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstadoCuentaTextJ() As String
            Get
                Try 
                    Return CType(Me(Me._estadoCuentaTable.EstadoCuentaTextJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._estadoCuentaTable.EstadoCuentaTextJColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class NochesGeneradasRow
        Inherits Global.System.Data.DataRow
        
        Private _nochesGeneradasTable As NochesGeneradasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal builder As Global.System.Data.DataRowBuilder)
            MyBase.New(builder)
            Me._nochesGeneradasTable = CType(Me.Table,NochesGeneradasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesIntA() As Integer
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.N_Nro_Noches_GeneradasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.N_Nro_Noches_GeneradasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesDateA() As Date
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.D_Fecha_MovimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.D_Fecha_MovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesIntB() As Integer
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.N_Centro_CostoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.N_Centro_CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesIntC() As Integer
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.N_Aud_NochesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.N_Aud_NochesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesIntD() As Integer
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.N_Aud_FacturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.N_Aud_FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesTextA() As String
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.A_Codigo_Servicio_FacturarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.A_Codigo_Servicio_FacturarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesDateB() As Date
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.D_Fecha_EpocaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.D_Fecha_EpocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NochesBoolA() As Boolean
            Get
                Try 
                    Return CType(Me(Me._nochesGeneradasTable.B_Sistema_FEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la tabla de datos es incorrecto.", e)
                End Try
            End Get
            Set
                Me(Me._nochesGeneradasTable.B_Sistema_FEColumn) = value
            End Set
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public NotInheritable Class RoomRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HOT_RoomsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As HOT_RoomsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
End Namespace
