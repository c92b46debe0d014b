Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentos As DocumentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDPersonalizado() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.IDPersonalizadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna IDPersonalizado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.IDPersonalizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Encadenamiento2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.Encadenamiento2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Encadenamiento2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.Encadenamiento2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.Campo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Campo1 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.Campo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.Campo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Campo2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.Campo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDMantenimiento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.IDMantenimientoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna IDMantenimiento es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.IDMantenimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteAdicional1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.ImporteAdicional1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ImporteAdicional1 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.ImporteAdicional1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteAdicional2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.ImporteAdicional2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ImporteAdicional2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.ImporteAdicional2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado1 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NoContabilizado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.NoContabilizadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna NoContabilizado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.NoContabilizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobado1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado1 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobado1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobado2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobado2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.CreatedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna CreatedBy es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.CreatedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna CreatedTime es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.CreatedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impresiones() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.ImpresionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Impresiones es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.ImpresionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaFirma1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaFirma1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaFirma1 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaFirma1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impresiones2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.Impresiones2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Impresiones2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.Impresiones2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaFirma2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaFirma2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaFirma2 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaFirma2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property U_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.U_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna U_ID es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sello() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.SelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Sello es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.SelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cadena() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.CadenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Cadena es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.CadenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AñoAprobacion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.AñoAprobacionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna AñoAprobacion es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.AñoAprobacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroAprobacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.NumeroAprobacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna NumeroAprobacion es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.NumeroAprobacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Serie es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Folio es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna MetodoPago es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FormaPago es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FACTURAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FACTURASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FACTURAS es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FACTURASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Certificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.CertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Certificado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.CertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SelloSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.SelloSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna SelloSAT es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.SelloSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UUIDSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UUIDSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UUIDSAT es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UUIDSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaTimbrado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaTimbradoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaTimbrado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CertificadoSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.CertificadoSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna CertificadoSAT es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.CertificadoSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Seleccionado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.SeleccionadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Seleccionado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.SeleccionadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Resultado() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.ResultadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Resultado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.ResultadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado3 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobado3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado3 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobado3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobadoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado4 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobado4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado4 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobado4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado5 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobado5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado5 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobado5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado6 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserAprobado6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.UserAprobado6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna UserAprobado6 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.UserAprobado6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaAprobado7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentos.FechaAprobado7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FechaAprobado7 es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentos.FechaAprobado7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
