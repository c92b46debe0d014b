Namespace ElraDor
Partial Public Class Compras_ReportesDS
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosDatawareRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._documentosDatawareTable = CType(Me.Table,Documentos_DatawareDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me._documentosDatawareTable.EjercicioColumn),Integer)
            End Get
            Set
                Me(Me._documentosDatawareTable.EjercicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PageCount() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.IdconceptoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Idconcepto' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.IdconceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Version() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.VersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Version' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.SucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sucursal' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.SucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.ConceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Concepto' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.ConceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Author() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.FechaDatatimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaDatatime' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.FechaDatatimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Status' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.FechaCanceladoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCancelado' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.FechaCanceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.NumParcialidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumParcialidad' de la tabla 'Documentos_Dataware' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.NumParcialidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClosedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.FechaCierreColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCierre' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.FechaCierreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.RfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.RfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDatawareTable.ReguimenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Reguimen' de la tabla 'Documentos_Dataware' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDatawareTable.ReguimenColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ClientEvaluationRow
        Inherits Global.System.Data.DataRow
        
        Private _clientEvaluationsTable As Clientes_EvaluacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._clientEvaluationsTable = CType(Me.Table,Clientes_EvaluacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me._clientEvaluationsTable.IdclienteColumn),Integer)
            End Get
            Set
                Me(Me._clientEvaluationsTable.IdclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Score() As Integer
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.ConsecutivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Consecutivo' de la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.ConsecutivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EvaluatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.FechaEvaluacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaEvaluacion' de la tabla 'Clientes_Evaluaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.FechaEvaluacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rating() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.PuntuacionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Puntuacion' de la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.PuntuacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Clientes_Evaluaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.PuntajeMaximoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuntajeMaximo' de la tabla 'Clientes_Evaluaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.PuntajeMaximoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.IdAnexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdAnexo' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.IdAnexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.PuntuacionResultadoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuntuacionResultado' de la tabla 'Clientes_Evaluaciones'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.PuntuacionResultadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reviewer() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.TipoResultadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoResultado' de la tabla 'Clientes_Evaluaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.TipoResultadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Margin() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.PuntuacionInicialColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuntuacionInicial' de la tabla 'Clientes_Evaluaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.PuntuacionInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Observations() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.DescripcionResultadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionResultado' de la tabla 'Clientes_Evaluaciones'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.DescripcionResultadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Average() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.PuntuacionMinimaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuntuacionMinima' de la tabla 'Clientes_Evaluaciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.PuntuacionMinimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Strengths() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.TextoVacioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TextoVacio' de la tabla 'Clientes_Evaluaciones' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.TextoVacioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Deviation() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.CuantitativaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cuantitativa' de la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.CuantitativaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.MaximoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Maximo' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.MaximoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Weaknesses() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.SegAntiguedadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SegAntiguedad' de la tabla 'Clientes_Evaluaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.SegAntiguedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tolerance() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.MinimoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Minimo' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.MinimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.MinAntiguedadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MinAntiguedad' de la tabla 'Clientes_Evaluaciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.MinAntiguedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Factor() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.MaloColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Malo' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.MaloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Label() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.DeficienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Deficiente' de la tabla 'Clientes_Evaluaciones' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.DeficienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Limit() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.MedioMaloColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioMalo' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.MedioMaloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Summary() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.FalloFrecuenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FalloFrecuente' de la tabla 'Clientes_Evaluaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.FalloFrecuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Variance() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.RegularColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Regular' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.RegularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Recommendation() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.ModaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Moda' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.ModaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Index() As Double
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.BuenoMedioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BuenoMedio' de la tabla 'Clientes_Evaluaciones' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.BuenoMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Signature() As String
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.EstableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estable' de la tabla 'Clientes_Evaluaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.EstableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.FechasNuevasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechasNuevas' de la tabla 'Clientes_Evaluaciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.FechasNuevasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.RevisionResponsivaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RevisionResponsiva' de la tabla 'Clientes_Evaluaciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.RevisionResponsivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsArchived() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.RevisionRecepcionContablidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RevisionRecepcionContablidad' de la tabla 'Clientes_Evaluaci"& _ 
                            "ones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.RevisionRecepcionContablidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsVerified() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.WebServiceValidarEnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'WebServiceValidarEn' de la tabla 'Clientes_Evaluaciones' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.WebServiceValidarEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsPublished() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.NotasCancelacionCfdiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NotasCancelacionCfdi' de la tabla 'Clientes_Evaluaciones' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.NotasCancelacionCfdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me._clientEvaluationsTable.ComplementosPagosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementosPagos' de la tabla 'Clientes_Evaluaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientEvaluationsTable.ComplementosPagosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
