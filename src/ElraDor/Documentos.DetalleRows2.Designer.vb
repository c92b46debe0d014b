Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosRow2
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText1() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DocumentText1' de la tabla 'Documentos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentFlag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentFlag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DocumentFlag1' de la tabla 'Documentos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentFlag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText2() As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DocumentText2' de la tabla 'Documentos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class DocumentosDetalleRow2
        Inherits Global.System.Data.DataRow
        
        Private _detalleTable As DocumentosDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._detalleTable = CType(Me.Table,DocumentosDetalleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailInt1() As Integer
            Get
                Return CType(Me(Me._detalleTable.DetailInt1Column),Integer)
            End Get
            Set
                Me(Me._detalleTable.DetailInt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailInt2' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailInt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText1() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText1' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailDate() As Date
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailDate' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber1() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber1' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber2() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber2' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber3() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber3' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber4() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber4' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber5() As Double
            Get
                Return CType(Me(Me._detalleTable.DetailNumber5Column),Double)
            End Get
            Set
                Me(Me._detalleTable.DetailNumber5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber6() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber6' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber7() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber7' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText2() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText2' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText3() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText3' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber8() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber8' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber9() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber9' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber10() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber10' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber11() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber11' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber12() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber12' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText4() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText4' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailInt3() As Integer
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailInt3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailInt3' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailInt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber13() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber13' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber14() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber14' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber15() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber15' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber16() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber16' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber17() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber17' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText5() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText5' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailFlag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailFlag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailFlag1' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailFlag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText6() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText6' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText7() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText7' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailFlag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailFlag2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailFlag2' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailFlag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber18() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber18' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber19() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber19' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber20() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber20' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber21() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber21' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber22() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber22' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber23() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber23' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber24() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber24' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber25() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber25' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber26() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber26' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailNumber27() As Double
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailNumber27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailNumber27' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailNumber27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetailText8() As String
            Get
                Try 
                    Return CType(Me(Me._detalleTable.DetailText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DetailText8' de la tabla 'DocumentosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleTable.DetailText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentDocumentoRow() As DocumentosRow2
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocumentosDocumentosDetalle")),DocumentosRow2)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocumentosDocumentosDetalle"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class DetalleComprasRow2
        Inherits Global.System.Data.DataRow
        
        Private _detalleComprasTable As DetalleComprasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._detalleComprasTable = CType(Me.Table,DetalleComprasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseInt1() As Integer
            Get
                Return CType(Me(Me._detalleComprasTable.PurchaseInt1Column),Integer)
            End Get
            Set
                Me(Me._detalleComprasTable.PurchaseInt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseText1() As String
            Get
                Try 
                    Return CType(Me(Me._detalleComprasTable.PurchaseText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PurchaseText1' de la tabla 'DetalleCompras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detalleComprasTable.PurchaseText1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
