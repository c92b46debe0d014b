Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class EmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_TPIAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_TPIA' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_TPIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_TPCNColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_TPCN' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_TPCNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FirstName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_RFC' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_NSOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_NSOC' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_NSOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MiddleName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CURP' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_ESCVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_ESCV' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_ESCVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_GNROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_GNRO' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_GNROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CVPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CVPS' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CVPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_MDCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_MDCT' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_MDCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_MOVSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_MOVS' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_MOVSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Position2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_ALMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_ALMC' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_ALMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CTBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CTBL' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CTBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Salary() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_INFLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_INFL' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_INFLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_PUNVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_PUNV' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_PUNVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_SSVCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_SSVC' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_SSVCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Region() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CRSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CRSS' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CRSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CAEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CAEX' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CAEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_TELFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_TELF' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_TELFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_VCNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_VCNT' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_VCNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_ANTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_ANTS' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_ANTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_LTMIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_LTMI' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_LTMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_ALTRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_ALTR' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_ALTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Extension() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_PRVHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_PRVH' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_PRVHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Badge() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_BNCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_BNCR' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_BNCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Office() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_LBRFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_LBRF' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_LBRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_NMOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_NMOV' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_NMOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Shift() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_ESCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_ESCL' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_ESCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Manager() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_BNVLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_BNVL' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_BNVLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_TPPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_TPPG' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_TPPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CGPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CGPT' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CGPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_LPGNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_LPGN' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_LPGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_SALTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_SALT' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_SALTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_HRIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_HRIO' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_HRIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CTPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CTPR' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CTPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_TPSGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_TPSG' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_TPSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contract() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_PLGPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_PLGP' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_PLGPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Union() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CAEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CAEM' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CAEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Benefit() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CTSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CTSB' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CTSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CTNNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CTNN' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CTNNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Skill() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_FOTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_FOTO' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_FOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Language() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_PSDDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_PSDD' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_PSDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Schedule() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CUNT' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Zone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CTFLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CTFL' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CTFLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_VLCSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_VLCS' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_VLCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Locker() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_DTAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_DTAP' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_DTAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Uniform() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_DTNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_DTNC' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_DTNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Parking() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_CTFBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_CTFB' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_CTFBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Insurance() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_FTNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_FTNC' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_FTNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Photo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.EMPL_BTMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPL_BTME' de la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.EMPL_BTMEColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
