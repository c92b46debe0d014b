Namespace ElraDor
Partial Public Class Reportes_Contabilidad_DS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class CHEQUESRow2
        Inherits Global.System.Data.DataRow
        
        Private tableCHEQUES As CHEQUESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_FECHA_CONTABLEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_FECHA_CONTABLE' en la tabla 'CHEQUES' es Nothing de DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_FECHA_CONTABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_VALORColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_VALOR' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_VALORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeBalance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_SALDOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_SALDO' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_SALDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeDueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_FECHA_COBROColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_FECHA_COBRO' en la tabla 'CHEQUES' es Nothing de DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_FECHA_COBROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_OBSERVACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_OBSERVACION' en la tabla 'CHEQUES' es Nothing de DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_OBSERVACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeStatusCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_NUMEROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_NUMERO' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_NUMEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeInterest() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_DEPOSITABLEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_DEPOSITABLE' en la tabla 'CHEQUES' es Nothing de DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_DEPOSITABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeBankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BAN_CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BAN_CODIGO' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BAN_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BAN_NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BAN_NOMBRE' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BAN_NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeCleared() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CHE_ENTREGADOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHE_ENTREGADO' en la tabla 'CHEQUES' es Nothing de DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CHE_ENTREGADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeOwner() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CLI_RAZONSOCIAL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLI_RAZONSOCIAL1' en la tabla 'CHEQUES' es Nothing de DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CLI_RAZONSOCIAL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.CLI_RAZONSOCIAL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLI_RAZONSOCIAL2' en la tabla 'CHEQUES' es Nothing de DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.CLI_RAZONSOCIAL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.EMP_RUCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_RUC' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.EMP_RUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.EMP_NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_NOMBRE' en la tabla 'CHEQUES' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.EMP_NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeAccountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.EMP_DIRECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_DIRECCION' en la tabla 'CHEQUES' es Nothing de DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.EMP_DIRECCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChequeCostCenter() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.EMP_TELEFONO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_TELEFONO1' en la tabla 'CHEQUES' es Nothing de DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.EMP_TELEFONO1Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class ListadoComprobantesRow
        Inherits Global.System.Data.DataRow
        
        Private _voucherListingTable As ListadoComprobantesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._voucherListingTable = CType(Me.Table,ListadoComprobantesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherNumber() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.EMP_NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_NOMBRE' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.EMP_NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherType() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.EMP_RUCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_RUC' en la tabla 'ListadoComprobantes' es Nothing de "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.EMP_RUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherAccount() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.EMP_DIRECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_DIRECCION' en la tabla 'ListadoComprobantes' es Noth"& _ 
                            "ing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.EMP_DIRECCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherDate() As Date
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_FECHAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_FECHA' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherDescription() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_DESCRIPCION' en la tabla 'ListadoComprobantes' es No"& _ 
                            "thing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherPostingDate() As Date
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_FECHAANULACIONColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_FECHAANULACION' en la tabla 'ListadoComprobantes' e"& _ 
                            "s Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_FECHAANULACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherDebit() As Double
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_TOTALDEBEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_TOTALDEBE' en la tabla 'ListadoComprobantes' es Noth"& _ 
                            "ing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_TOTALDEBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherCredit() As Double
            Get
                Return CType(Me(Me._voucherListingTable.COM_TOTALHABERColumn),Double)
            End Get
            Set
                Me(Me._voucherListingTable.COM_TOTALHABERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherBalance() As Double
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_DIFERENCIAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_DIFERENCIA' en la tabla 'ListadoComprobantes' es Noth"& _ 
                            "ing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_DIFERENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherCustomer() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.TIP_COMPROBAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIP_COMPROBA' en la tabla 'ListadoComprobantes' es Nothin"& _ 
                            "g de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.TIP_COMPROBAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherSupplier() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_ESTADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_ESTADO' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_ANULADOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_ANULADO' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_ANULADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.FEC_APROBADOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEC_APROBADO' en la tabla 'ListadoComprobantes' es Nothin"& _ 
                            "g de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.FEC_APROBADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherLineCount() As Integer
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID' en la tabla 'ListadoComprobantes' es Nothing de DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherProject() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.COM_NUMEROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COM_NUMERO' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.COM_NUMEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherPeriod() As Integer
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.NRO_ASIENTOCONTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NRO_ASIENTOCONT' en la tabla 'ListadoComprobantes' es No"& _ 
                            "thing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.NRO_ASIENTOCONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherSequence() As Integer
            Get
                Return CType(Me(Me._voucherListingTable.NRO_COMPROBANTEColumn),Integer)
            End Get
            Set
                Me(Me._voucherListingTable.NRO_COMPROBANTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherBranch() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.PROY_CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROY_CODIGO' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.PROY_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherCenter() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.PROY_NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROY_NOMBRE' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.PROY_NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherReference() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.CEN_CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CEN_CODIGO' en la tabla 'ListadoComprobantes' es Nothing "& _ 
                            "de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.CEN_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherDueDate() As Date
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.AUD_FECHAHORAGREACIONColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AUD_FECHAHORAGREACION' en la tabla 'ListadoComprobantes'"& _ 
                            " es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.AUD_FECHAHORAGREACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherStatus() As String
            Get
                Try 
                    Return CType(Me(Me._voucherListingTable.AUD_USUARIOGRABAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AUD_USUARIOGRABA' en la tabla 'ListadoComprobantes' es No"& _ 
                            "thing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._voucherListingTable.AUD_USUARIOGRABAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class EquityVariationRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstadoVariaciones As EstadoVariacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstadoVariaciones = CType(Me.Table,EstadoVariacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationConcept() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.CTA_TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTA_TIPO' en la tabla 'EstadoVariaciones' es Nothing de DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.CTA_TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.CTA_DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTA_DESCRIPCION' en la tabla 'EstadoVariaciones' es Noth"& _ 
                            "ing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.CTA_DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationOpeningBalance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.MON_SALDOINICIALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MON_SALDOINICIAL' en la tabla 'EstadoVariaciones' es Not"& _ 
                            "hing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.MON_SALDOINICIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationIncrease() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.MON_VARIACIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MON_VARIACION' en la tabla 'EstadoVariaciones' es Nothing"& _ 
                            " de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.MON_VARIACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationDecrease() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.MON_SALDOFINALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MON_SALDOFINAL' en la tabla 'EstadoVariaciones' es Nothi"& _ 
                            "ng de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.MON_SALDOFINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationAdjustment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.ACT_SALDOINICIALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ACT_SALDOINICIAL' en la tabla 'EstadoVariaciones' es Noth"& _ 
                            "ing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.ACT_SALDOINICIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VariationClosingBalance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstadoVariaciones.ACT_VARIACIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ACT_VARIACION' en la tabla 'EstadoVariaciones' es Nothing"& _ 
                            " de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoVariaciones.ACT_VARIACIONColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class EstadoCambiosRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstadoCambios As EstadoCambiosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstadoCambios = CType(Me.Table,EstadoCambiosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChangeSequence() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstadoCambios.EMP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMP_ID' en la tabla 'EstadoCambios' es Nothing de DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoCambios.EMP_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
