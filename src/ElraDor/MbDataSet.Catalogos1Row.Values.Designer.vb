Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class Catalogos1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per4' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per5' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per6' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per7' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per8' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per9' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per10' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per11' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per12' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Per13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Per13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Per13' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Per13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SQLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.SQLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SQLCode' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.SQLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha5' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha6' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha7' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha8' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha9' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha10' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha11() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Fecha11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha11' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Fecha11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo14' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo15' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo16' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo17' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo18() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo18' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo19() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo19' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCampo20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.NCampo20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NCampo20' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.NCampo20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo21() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo21' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo22() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo22' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo23() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo23' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo24() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo24' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo25() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo25' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo26() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo26' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo27() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo27' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo28() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo28' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo29() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo29' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo30() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.Campo30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo30' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.Campo30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor1' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor3' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor2' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor4' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor5' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor6' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor7' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor8' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor9' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalogos1.BValor10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor10' en la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalogos1.BValor10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
