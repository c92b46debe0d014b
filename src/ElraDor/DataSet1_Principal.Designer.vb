Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class DataSet1_Principal
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class EmpresasRow
        Inherits Global.System.Data.DataRow
        
        Private _empresaTable As EmpresasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText01() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipe' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText02() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipf' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText03() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipg' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText04() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niph' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText05() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipi' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText06() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipj' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText07() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipk' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText08() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipl' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText09() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipm' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText10() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipn' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText11() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipo' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipp' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaBinary() As Byte()
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaBinaryColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipq' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaBinaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText12() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipr' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText13() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nips' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText14() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipt' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText15() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipu' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText16() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipv' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmpresaText17() As String
            Get
                Try 
                    Return CType(Me(Me._empresaTable.EmpresaText17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipw' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._empresaTable.EmpresaText17Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class NotificacionesRow
        Inherits Global.System.Data.DataRow
        
        Private _notificacionesTable As _NotificacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._notificacionesTable = CType(Me.Table,_NotificacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionNumber01() As Integer
            Get
                Return CType(Me(Me._notificacionesTable.NotificacionNumber01Column),Integer)
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionNumber01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionDate01() As Date
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionDate01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipy' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionDate01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText01() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nipz' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText02() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqa' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText03() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqb' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText04() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqc' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionDate02() As Date
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionDate02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqd' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionDate02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionDate03() As Date
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionDate03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqe' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionDate03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText05() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqf' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText06() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqg' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText07() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqh' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionNumber02() As Integer
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionNumber02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqi' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionNumber02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionNumber03() As Integer
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionNumber03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqj' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionNumber03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText08() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqk' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText09() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niql' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText10() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqm' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText11() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqn' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionText12() As String
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionText12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqo' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionText12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionNumber04() As Integer
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionNumber04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqp' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionNumber04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotificacionNumber05() As Integer
            Get
                Try 
                    Return CType(Me(Me._notificacionesTable.NotificacionNumber05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqq' de la tabla '_Notificaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._notificacionesTable.NotificacionNumber05Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class UsuarioRow
        Inherits Global.System.Data.DataRow
        
        Private _usuarioTable As USUARIOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._usuarioTable = CType(Me.Table,USUARIOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UsuarioText01() As String
            Get
                Return CType(Me(Me._usuarioTable.UsuarioText01Column),String)
            End Get
            Set
                Me(Me._usuarioTable.UsuarioText01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UsuarioText02() As String
            Get
                Try 
                    Return CType(Me(Me._usuarioTable.UsuarioText02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqs' de la tabla 'USUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._usuarioTable.UsuarioText02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UsuarioText03() As String
            Get
                Try 
                    Return CType(Me(Me._usuarioTable.UsuarioText03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqt' de la tabla 'USUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._usuarioTable.UsuarioText03Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class AreaRow
        Inherits Global.System.Data.DataRow
        
        Private _areaTable As AreasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._areaTable = CType(Me.Table,AreasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AreaText01() As String
            Get
                Return CType(Me(Me._areaTable.AreaText01Column),String)
            End Get
            Set
                Me(Me._areaTable.AreaText01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AreaText02() As String
            Get
                Try 
                    Return CType(Me(Me._areaTable.AreaText02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqv' de la tabla 'Areas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._areaTable.AreaText02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AreaText03() As String
            Get
                Try 
                    Return CType(Me(Me._areaTable.AreaText03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqw' de la tabla 'Areas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._areaTable.AreaText03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AreaNumber01() As Integer
            Get
                Try 
                    Return CType(Me(Me._areaTable.AreaNumber01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqx' de la tabla 'Areas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._areaTable.AreaNumber01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AreaText04() As String
            Get
                Try 
                    Return CType(Me(Me._areaTable.AreaText04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'niqy' de la tabla 'Areas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._areaTable.AreaText04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
