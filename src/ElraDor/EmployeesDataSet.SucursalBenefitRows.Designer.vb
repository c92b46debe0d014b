Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class SucursalRow
        Inherits Global.System.Data.DataRow
        
        Private _sucursalesTable As SucursalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchCode() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_RRHHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_RRHH' en la tabla 'Sucursales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_RRHHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchName() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_CONTROL_ACCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_CONTROL_ACCESO' en la tabla 'Sucursales' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_CONTROL_ACCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchAddress() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_CONTENEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_CONTENEDOR' en la tabla 'Sucursales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_CONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchPhone() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_CITACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_CITACIONES' en la tabla 'Sucursales' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_CITACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchCity() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_ASISTENCIASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_ASISTENCIAS' en la tabla 'Sucursales' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_ASISTENCIASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchRegion() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_EVALUACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_EVALUACIONES' en la tabla 'Sucursales' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_EVALUACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchManager() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_VIAJESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_VIAJES' en la tabla 'Sucursales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_VIAJESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchNotes() As String
            Get
                Try 
                    Return CType(Me(Me._sucursalesTable.GS_WORK_ID_NOMINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_NOMINA' en la tabla 'Sucursales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._sucursalesTable.GS_WORK_ID_NOMINAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class BenefitRow
        Inherits Global.System.Data.DataRow
        
        Private tableRRHH_Prestaciones As RRHH_PrestacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRRHH_Prestaciones = CType(Me.Table,RRHH_PrestacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenefitCode() As String
            Get
                Return CType(Me(Me.tableRRHH_Prestaciones.IDPrestacionColumn),String)
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.IDPrestacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenefitDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.NombrePrestacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONCEPTO' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.NombrePrestacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTaxable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.ExentaISRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BSS_ESTATUS' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.ExentaISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.ExentaIMSSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BSS_ESTATUS_FINIQUITO' en la tabla 'RRHH_Prestaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.ExentaIMSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsMandatory() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.DeduccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BSS_ESTATUS_AGUINALDO' en la tabla 'RRHH_Prestaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.DeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.VB_Code_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'USR_MODIF' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.VB_Code_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalculationBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.VB_Code_ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DT_FECHAHORA_ULTIMA_MODIFICACION' en la tabla 'RRHH_Prestacio"& _ 
                            "nes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.VB_Code_ServidorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Days() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.IntegraSalarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.IntegraSalarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.ClassSistemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_BASE' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.ClassSistemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsProrated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.MostrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_APARECER_RECIBO' en la tabla 'RRHH_Prestaciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.MostrarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenefitNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.IDEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_APARECER_RECIBO_FINIQUITO' en la tabla 'RRHH_Prestac"& _ 
                            "iones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.IDEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.PrestacionBaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_APARECER_RECIBO_AGUINALDO' en la tabla 'RRHH_Prestac"& _ 
                            "iones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.PrestacionBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenefitReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.SQL_QueryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_RAZON_SOCIAL' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.SQL_QueryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.NombreCortoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CUENTA_CONTABLE' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.NombreCortoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenefitStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.PartidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_PRESTACION' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Period() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.SubcuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRESTACION' en la tabla 'RRHH_Prestaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.SubcuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicableFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.Clasificacion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_CALCULO_AGUINALDO' en la tabla 'RRHH_Prestaciones' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.Clasificacion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApplicableTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Prestaciones.Clasificacion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_RESTAR_FALTAS_AGUINALDO' en la tabla 'RRHH_Prestacion"& _ 
                            "es' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Prestaciones.Clasificacion2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class EmployeeRow
        Inherits Global.System.Data.DataRow
        
        Private tableRRHH_EMPLEADOS As RRHH_EMPLEADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRRHH_EMPLEADOS = CType(Me.Table,RRHH_EMPLEADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployeeId() As Integer
            Get
                Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_CONT_PRIMA_SEGURO_SOCIALColumn),Integer)
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_CONT_PRIMA_SEGURO_SOCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployeeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_CONTROL_ACCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_CONTROL_ACCESO' en la tabla 'RRHH_EMPLEADOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_CONTROL_ACCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_CONTENEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_CONTENEDOR' en la tabla 'RRHH_EMPLEADOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_CONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_CITACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_CITACIONES' en la tabla 'RRHH_EMPLEADOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_CITACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_EVALUACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_EVALUACIONES' en la tabla 'RRHH_EMPLEADOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_EVALUACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_RRHHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_RRHH' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_RRHHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_VIAJESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_VIAJES' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_VIAJESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployeePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_ASISTENCIASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GS_WORK_ID_ASISTENCIAS' en la tabla 'RRHH_EMPLEADOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.GS_WORK_ID_ASISTENCIASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployeeAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.FECHA_INICIO_PRIMA_SEGURO_SOCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_INICIO_PRIMA_SEGURO_SOCIAL' en la tabla 'RRHH_EMPLEADOS"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.FECHA_INICIO_PRIMA_SEGURO_SOCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.FECHA_TERMINO_PRIMA_SEGURO_SOCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_TERMINO_PRIMA_SEGURO_SOCIAL' en la tabla 'RRHH_EMPLEADOS"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.FECHA_TERMINO_PRIMA_SEGURO_SOCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_FINIQUITOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_FINIQUITO' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_FINIQUITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ID_RELOJ_CHECADOR_USUARIOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_RELOJ_CHECADOR_USUARIO' en la tabla 'RRHH_EMPLEADOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ID_RELOJ_CHECADOR_USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_SUCURSALColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_SUCURSAL' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_SUCURSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsEmployed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTO' en la tabla 'RRHH_EM"& _ 
                            "PLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TerminationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TARJETA_DE_CREDITO_INTERESESColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TARJETA_DE_CREDITO INTERESES' en la tabla 'RRHH_EMPLEADOS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TARJETA_DE_CREDITO_INTERESESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.SUELDO_DIARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUELDO_DIARIO' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.SUELDO_DIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.SUELDO_MENSUALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUELDO_MENSUAL' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.SUELDO_MENSUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_REPARTO_PTUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_REPARTO_PTU' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_REPARTO_PTUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BankAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.FECHA_INICIO_CARGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_INICIO_CARGO' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.FECHA_INICIO_CARGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmergencyContact() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.FECHA_TERMINO_CARGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_TERMINO_CARGO' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.FECHA_TERMINO_CARGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployeeNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_ARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_ARCHIVO' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_ARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PreferredLanguage() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ESTATUS_SITUACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTATUS_SITUACION' en la tabla 'RRHH_EMPLEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ESTATUS_SITUACIONColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
