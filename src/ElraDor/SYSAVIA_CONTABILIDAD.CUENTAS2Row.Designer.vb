Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class SYSAVIA_CONTABILIDAD
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CUENTAS2Row
        Inherits Global.System.Data.DataRow
        
        Private _accounts2Table As CUENTAS2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount01() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5279234), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount02() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5279368), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount03() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5279500), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount04() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5279634), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount05() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5279766), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text01() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5279900), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text02() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280034), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text03() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280170), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property [Date]() As Date
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280300), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount06() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280438), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount07() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280565), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount08() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280692), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount09() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280819), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount10() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5280946), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount11() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281073), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount12() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281200), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount13() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281327), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount14() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281454), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount15() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281581), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount16() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281711), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount17() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281841), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount18() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5281971), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount19() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282098), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount20() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282225), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount21() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282352), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount22() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282479), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount23() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282606), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount24() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282733), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount25() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282860), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount26() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5282987), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount27() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283114), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount28() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283244), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount29() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283374), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount30() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283504), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount31() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283634), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text04() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283770), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text05() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5283904), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text06() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284038), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text07() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284172), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Text08() As String
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Text08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284306), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Text08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount32() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount32Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284456), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount33() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount33Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284588), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount34() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount34Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284720), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount35() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount35Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284852), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount36() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5284984), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount37() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount37Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5285116), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount38() As Double
            Get
                Try 
                    Return CType(Me(Me._accounts2Table.Amount38Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Singletons.SecondaryResource.GetString2(5285248), e)
                End Try
            End Get
            Set
                Me(Me._accounts2Table.Amount38Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
