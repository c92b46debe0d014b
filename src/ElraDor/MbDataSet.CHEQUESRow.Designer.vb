Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class CHEQUESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCHEQUES As CHEQUESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CreatedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CreatedTime' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CreatedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AutorizadoPor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.AutorizadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AutorizadoPor' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.AutorizadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FirmadoPor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.FirmadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FirmadoPor' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.FirmadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BancoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BancoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoDestino' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BancoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuentaBancariaDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CuentaBancariaDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBancariaDestino' de la tabla 'CHEQUES' es DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CuentaBancariaDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDChequeConcentradora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IDChequeConcentradoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDChequeConcentradora' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IDChequeConcentradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDDocumentoBach() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IDDocumentoBachColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDDocumentoBach' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IDDocumentoBachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property U_IDDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.U_IDDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'U_IDDocumento' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.U_IDDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_Nombre' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_Banco' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_Numero' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_CCV() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_CCVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_CCV' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_CCVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_PlazoMSI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_PlazoMSIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_PlazoMSI' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_PlazoMSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_Telefono' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TC_IdentificacionCli() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TC_IdentificacionCliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TC_IdentificacionCli' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TC_IdentificacionCliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Valor1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor1' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Valor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Valor2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor2' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Valor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Valor3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor3' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Valor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Valor4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor4' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Valor4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Valor5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor5' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Valor5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Valor6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor6' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Valor6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.NValor3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NValor3' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.NValor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.NValor4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NValor4' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.NValor4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NValor5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.NValor5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NValor5' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.NValor5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BValor1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor1' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BValor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BValor2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor2' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BValor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BValor3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BValor3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BValor3' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BValor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PesosRecibidos() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.PesosRecibidosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PesosRecibidos' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.PesosRecibidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property USDRecibidos() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.USDRecibidosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'USDRecibidos' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.USDRecibidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CADRecibidos() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CADRecibidosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CADRecibidos' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CADRecibidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EURORecibidos() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.EURORecibidosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EURORecibidos' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.EURORecibidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UUIDSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.UUIDSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUIDSAT' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.UUIDSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SelloSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SelloSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloSAT' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SelloSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaTimbrado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.FechaTimbradoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTimbrado' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CertificadoSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CertificadoSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CertificadoSAT' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CertificadoSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sello() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sello' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cadena() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CadenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cadena' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CadenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property XMLStore() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.XMLStoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'XMLStore' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.XMLStoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CertificadoEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CertificadoEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CertificadoEmpresa' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CertificadoEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SPEI_Cadena() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SPEI_CadenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SPEI_Cadena' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SPEI_CadenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SPEI_Certificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SPEI_CertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SPEI_Certificado' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SPEI_CertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SPEI_SelloPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SPEI_SelloPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SPEI_SelloPago' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SPEI_SelloPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SPEI_TipoCadena() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SPEI_TipoCadenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SPEI_TipoCadena' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SPEI_TipoCadenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SPEI_ClaveRastreo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SPEI_ClaveRastreoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SPEI_ClaveRastreo' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SPEI_ClaveRastreoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDMonedero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IDMonederoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMonedero' de la tabla 'CHEQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IDMonederoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TiposMovimientoRow() As TiposMovimientoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CHEQUES_TiposMovimiento")),TiposMovimientoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CHEQUES_TiposMovimiento"))
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
