Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ClientesRow2
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText01() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText02() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.ABREVIADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ABREVIADO' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ABREVIADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText03() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.EMPRESA_CAPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPRESA_CAPTION' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.EMPRESA_CAPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText04() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.EMPRESA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPRESA_NAME' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.EMPRESA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteNumber01() As Integer
            Get
                Try 
                    Return CType(Me(Me._clientesTable.CONTROLAR_ALMACENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTROLAR_ALMACEN' en la tabla 'Clientes' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.CONTROLAR_ALMACENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText05() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.WEBSITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'WEBSITE' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.WEBSITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteAmount01() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.LATITUDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LATITUD' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.LATITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteAmount02() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.LONGITUDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LONGITUD' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.LONGITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText06() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.LOCALIZACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LOCALIZACION' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.LOCALIZACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText07() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.DIRECCION_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIRECCION_1' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.DIRECCION_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText08() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.DIRECCION_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIRECCION_2' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.DIRECCION_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText09() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAIS' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.PAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText10() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.CIUDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIUDAD' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.CIUDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteAmount03() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.FACTOR_PAGO_PRONTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FACTOR_PAGO_PRONTO' en la tabla 'Clientes' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.FACTOR_PAGO_PRONTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteDate01() As Date
            Get
                Try 
                    Return CType(Me(Me._clientesTable.FECHAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteAmount04() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.INDICADOR_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INDICADOR_1' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.INDICADOR_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText11() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.NOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOTA' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.NOTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteAmount05() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.INDICADOR_2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INDICADOR_2' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.INDICADOR_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText12() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.SUBZONAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUBZONA' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.SUBZONAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteAmount06() As Double
            Get
                Try 
                    Return CType(Me(Me._clientesTable.LIMITE_CREDITOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LIMITE_CREDITO' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.LIMITE_CREDITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText13() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.ESTATUS_COLORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_COLOR' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.ESTATUS_COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText14() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.COLORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COLOR' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText15() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.TELEMARKETING_ZONAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TELEMARKETING_ZONA' en la tabla 'Clientes' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.TELEMARKETING_ZONAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText16() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.WALLPAPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'WALLPAPER' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.WALLPAPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText17() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.PERFILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PERFIL' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.PERFILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClienteText18() As String
            Get
                Try 
                    Return CType(Me(Me._clientesTable.FORMA_PAGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FORMA_PAGO' en la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._clientesTable.FORMA_PAGOColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class Cuentas1Row
        Inherits Global.System.Data.DataRow
        
        Private _cuentas1Table As CUENTAS1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._cuentas1Table = CType(Me.Table,CUENTAS1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuenta1Text01() As String
            Get
                Return CType(Me(Me._cuentas1Table.CODIGOColumn),String)
            End Get
            Set
                Me(Me._cuentas1Table.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuenta1Text02() As String
            Get
                Try 
                    Return CType(Me(Me._cuentas1Table.GRUPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GRUPO' en la tabla 'CUENTAS1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cuentas1Table.GRUPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuenta1Flag01() As Boolean
            Get
                Try 
                    Return CType(Me(Me._cuentas1Table.ESTADOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADO' en la tabla 'CUENTAS1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cuentas1Table.ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuenta1Text03() As String
            Get
                Try 
                    Return CType(Me(Me._cuentas1Table.CAPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPTION' en la tabla 'CUENTAS1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cuentas1Table.CAPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuenta1Text04() As String
            Get
                Try 
                    Return CType(Me(Me._cuentas1Table.CLASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLASE' en la tabla 'CUENTAS1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cuentas1Table.CLASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuenta1Number01() As Integer
            Get
                Try 
                    Return CType(Me(Me._cuentas1Table.NIVELColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIVEL' en la tabla 'CUENTAS1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cuentas1Table.NIVELColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class ChequesRelacionadosRow
        Inherits Global.System.Data.DataRow
        
        Private _chequesRelacionadosTable As CHEQUES_RelacionadosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._chequesRelacionadosTable = CType(Me.Table,CHEQUES_RelacionadosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeRelNumber01() As Integer
            Get
                Return CType(Me(Me._chequesRelacionadosTable.IDColumn),Integer)
            End Get
            Set
                Me(Me._chequesRelacionadosTable.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeRelNumber02() As Integer
            Get
                Try 
                    Return CType(Me(Me._chequesRelacionadosTable.IDIMPRESIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDIMPRESION' en la tabla 'CHEQUES_Relacionados' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._chequesRelacionadosTable.IDIMPRESIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeRelNumber03() As Integer
            Get
                Try 
                    Return CType(Me(Me._chequesRelacionadosTable.FACTURACOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FACTURACOL' en la tabla 'CHEQUES_Relacionados' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._chequesRelacionadosTable.FACTURACOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeRelNumber04() As Integer
            Get
                Try 
                    Return CType(Me(Me._chequesRelacionadosTable.DOCUMENTOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DOCUMENTO' en la tabla 'CHEQUES_Relacionados' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesRelacionadosTable.DOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeRelAmount01() As Double
            Get
                Try 
                    Return CType(Me(Me._chequesRelacionadosTable.VALORColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VALOR' en la tabla 'CHEQUES_Relacionados' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._chequesRelacionadosTable.VALORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeRelDate01() As Date
            Get
                Try 
                    Return CType(Me(Me._chequesRelacionadosTable.FECHAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA' en la tabla 'CHEQUES_Relacionados' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._chequesRelacionadosTable.FECHAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ChequesConciliacionRow
        Inherits Global.System.Data.DataRow
        
        Private _chequesConciliacionTable As CHEQUES_ConciliacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._chequesConciliacionTable = CType(Me.Table,CHEQUES_ConciliacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcText01() As String
            Get
                Return CType(Me(Me._chequesConciliacionTable.BANCOColumn),String)
            End Get
            Set
                Me(Me._chequesConciliacionTable.BANCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcDate01() As Date
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.FECHAMOVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHAMOV' en la tabla 'CHEQUES_Conciliacion' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.FECHAMOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcAmount01() As Double
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.EXTRACTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXTRACTO' en la tabla 'CHEQUES_Conciliacion' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.EXTRACTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcAmount02() As Double
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.VALORColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VALOR' en la tabla 'CHEQUES_Conciliacion' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.VALORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcText02() As String
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.NUMEROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NUMERO' en la tabla 'CHEQUES_Conciliacion' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.NUMEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcText03() As String
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.DOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DOCUMENTO' en la tabla 'CHEQUES_Conciliacion' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.DOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcAmount03() As Double
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.DEBITOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DEBITO' en la tabla 'CHEQUES_Conciliacion' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.DEBITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeConcAmount04() As Double
            Get
                Try 
                    Return CType(Me(Me._chequesConciliacionTable.CREDITOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CREDITO' en la tabla 'CHEQUES_Conciliacion' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._chequesConciliacionTable.CREDITOColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
