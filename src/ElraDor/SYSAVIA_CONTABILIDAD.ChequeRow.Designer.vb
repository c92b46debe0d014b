Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class SYSAVIA_CONTABILIDAD
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ChequeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.MONTO_CHEQUESColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna MONTO_CHEQUES, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.MONTO_CHEQUESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.NO_CHEQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna NO_CHEQUE, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.NO_CHEQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Holder2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.BENEFICIARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna BENEFICIARIO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.BENEFICIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Concept2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.MONTO_LETRASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna MONTO_LETRAS, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.MONTO_LETRASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Payee2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TELEFONOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna TELEFONO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TELEFONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Serial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.COD_USRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna COD_USR, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.COD_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna USUARIO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.COD_USR_ANULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna COD_USR_ANULO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.COD_USR_ANULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.USUARIO_ANULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna USUARIO_ANULO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.USUARIO_ANULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Currency2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.FECHA_ANULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FECHA_ANULO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.FECHA_ANULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Branch2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.FECHA_ANULADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna FECHA_ANULADO, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.FECHA_ANULADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.USR_ENTREGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna USR_ENTREGA, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.USR_ENTREGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.NOMBRE_CONTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna NOMBRE_CONTADOR, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.NOMBRE_CONTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.NOMBRE_COLABORADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna NOMBRE_COLABORADOR, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.NOMBRE_COLABORADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Interest() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.InterestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Interest, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.InterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fee2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Fee2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Fee2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Fee2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Total, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsCleared2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IsCleared2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna IsCleared2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IsCleared2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsVoided() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IsVoidedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna IsVoided, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IsVoidedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IsPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna IsPrinted, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IsPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Discount2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Discount2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Discount2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Discount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Tax, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Surcharge2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Surcharge2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Surcharge2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Surcharge2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Balance2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Balance2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Balance2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Balance2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Memo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Memo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Memo2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Memo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Code2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Code2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Code2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssueDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.IssueDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna IssueDate2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.IssueDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DueText() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.DueTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna DueText, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.DueTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Signer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SignerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Signer, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SignerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.TermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Terms, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Region2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Region2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Region2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Region2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Category2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Category2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Category2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.DepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Department, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Supplier, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bank2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.Bank2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Bank2, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.Bank2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.OfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Office, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.OfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.DivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Division, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.DivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.SequenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Sequence, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Priority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.PriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Priority, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.RankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Rank, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCHEQUES.WeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna Weight, en la tabla CHEQUES, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHEQUES.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BankLink() As BancosRow2
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Bancos_CHEQUES")),BancosRow2)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Bancos_CHEQUES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccountLink() As TiposMovimientoRow2
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TiposMovimiento_CHEQUES")),TiposMovimientoRow2)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TiposMovimiento_CHEQUES"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class BancosRow2
        Inherits Global.System.Data.DataRow
        
        Private _bancosTable As BancosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._bancosTable = CType(Me.Table,BancosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me._bancosTable.NOMBRE_BANCOColumn),String)
            End Get
            Set
                Me(Me._bancosTable.NOMBRE_BANCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me._bancosTable.NOMBRE_CORTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna NOMBRE_CORTO, en la tabla BANCOS, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._bancosTable.NOMBRE_CORTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Credit() As Double
            Get
                Try 
                    Return CType(Me(Me._bancosTable.PORCENTAJE_COBROColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna PORCENTAJE_COBRO, en la tabla BANCOS, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._bancosTable.PORCENTAJE_COBROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me._bancosTable.CTA_BANCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna CTA_BANCO, en la tabla BANCOS, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._bancosTable.CTA_BANCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me._bancosTable.TIPO_TARJETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna TIPO_TARJETA, en la tabla BANCOS, es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._bancosTable.TIPO_TARJETAColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
