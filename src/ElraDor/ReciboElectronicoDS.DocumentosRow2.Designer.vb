Namespace ElraDor
Partial Public Class ReciboElectronicoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ChequeRow
        Inherits Global.System.Data.DataRow
        
        Private _chequesTable As ReciboElectronicoDS.CHEQUESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText1 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText2 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText3 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText4 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText5 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText6 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText7 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount1 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount2 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount3 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeFlag1 As Boolean
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeFlag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeFlag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeFlag2 As Boolean
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeFlag2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeFlag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeFlag3 As Boolean
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeFlag3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeFlag3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount4 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount5 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount6 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount7 As Double
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeAmount7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeAmount7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText8 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText9 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeDate1 As Date
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText10 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText11 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeText12 As String
            Get
                Try 
                    Return CType(Me(Me._chequesTable.ChequeText12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesTable.ChequeText12Column) = value
            End Set
        End Property
        
    End Class
    
    Partial Public NotInheritable Class DocumentosRow2
        Inherits Global.System.Data.DataRow
        
        Private _documentosTable As DocumentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._documentosTable = CType(Me.Table,DocumentosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentId As Integer
            Get
                Return CType(Me(Me._documentosTable.ORDENColumn),Integer)
            End Get
            Set
                Me(Me._documentosTable.ORDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentInt1 As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.CAJAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.CAJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentInt2 As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.BODREGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.BODREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentInt3 As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.SUCURSALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.SUCURSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentInt4 As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.INSTITUCIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.INSTITUCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText1 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DOC_CORRELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DOC_CORRELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText2 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.PAQUETEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.PAQUETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentDate1 As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText3 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentInt5 As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentInt5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentInt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText4 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText5 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentAmount1 As Double
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentAmount1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentAmount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentAmount2 As Double
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentAmount2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentAmount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentDate2 As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentDate3 As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentDate4 As Date
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentDate4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentDate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentInt6 As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentInt6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentInt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText6 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText7 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText8 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText9 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText10 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentText11 As String
            Get
                Try 
                    Return CType(Me(Me._documentosTable.DocumentText11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna de actividad, porque contiene un val"& _ 
                            "or Null.", e)
                End Try
            End Get
            Set
                Me(Me._documentosTable.DocumentText11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
