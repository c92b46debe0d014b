Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class HumanResourcesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ShiftRow
        Inherits Global.System.Data.DataRow
        
        Private _shiftsTable As RRHH_TurnosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_FechaColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_Fecha'' de la tabla ''RRHH_Turnos'' es "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_Planificado_InicioColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_Planificado_Inicio'' de la tabla ''RRHH_Tur"& _ 
                            "nos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_Planificado_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ScheduledStart() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_Planificado_FinColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_Planificado_Fin'' de la tabla ''RRHH_Turnos"& _ 
                            "'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_Planificado_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ScheduledEnd() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_InicioColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_Inicio'' de la tabla ''RRHH_Turnos'' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ActualStart() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_FinColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_Fin'' de la tabla ''RRHH_Turnos'' es DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ActualEnd() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_HorasTrabajadasColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_HorasTrabajadas'' de la tabla ''RRHH_Turnos"& _ 
                            "'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_HorasTrabajadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._shiftsTable.DiaTurno_VacaionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''DiaTurno_Vacaiones'' de la tabla ''RRHH_Turnos'' es "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._shiftsTable.DiaTurno_VacaionesColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class AbsenceRow
        Inherits Global.System.Data.DataRow
        
        Private tableRRHH_Empleados_Incidencias As RRHH_Empleados_IncidenciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRRHH_Empleados_Incidencias = CType(Me.Table,RRHH_Empleados_IncidenciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentId() As Integer
            Get
                Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.EmpleadoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoID'' de la tabla ''RRHH_Empleados_Incidencias"& _ 
                            "'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.EmpleadoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Minutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaID'' de la tabla ''RRHH_Empleados_Incidenci"& _ 
                            "as'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFechaColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaFecha'' de la tabla ''RRHH_Empleados_Incide"& _ 
                            "ncias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaHorasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaHoras'' de la tabla ''RRHH_Empleados_Incide"& _ 
                            "ncias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaHorasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaJustificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaJustificacion'' de la tabla ''RRHH_Emplead"& _ 
                            "os_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaJustificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaObservaciones'' de la tabla ''RRHH_Empleado"& _ 
                            "s_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaDescontarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaDescontar'' de la tabla ''RRHH_Empleados_In"& _ 
                            "cidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaDescontarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaObservacionesTrabajadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaObservacionesTrabajador'' de la tabla ''RRH"& _ 
                            "H_Empleados_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaObservacionesTrabajadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_InicioColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaFecha_Inicio'' de la tabla ''RRHH_Empleados_"& _ 
                            "Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaInsert_UsuarioIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaInsert_UsuarioID'' de la tabla ''RRHH_Emplea"& _ 
                            "dos_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaInsert_UsuarioIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApprovedDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_SolicitudColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaFecha_Solicitud'' de la tabla ''RRHH_Emplead"& _ 
                            "os_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_SolicitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ModifiedDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_CaducidadColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaFecha_Caducidad'' de la tabla ''RRHH_Emplead"& _ 
                            "os_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_CaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClosedDate() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_DescuentoNominaColumn),System.DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaFecha_DescuentoNomina'' de la tabla ''RRHH_E"& _ 
                            "mpleados_Incidencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFecha_DescuentoNominaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaAprobadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaAprobada'' de la tabla ''RRHH_Empleados_Inci"& _ 
                            "dencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaAprobadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReviewedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaCaducadaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaCaducada'' de la tabla ''RRHH_Empleados_Incid"& _ 
                            "encias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaCaducadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFechaBajaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''IncidenciaFechaBaja'' de la tabla ''RRHH_Empleados_Inc"& _ 
                            "idencias'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_Empleados_Incidencias.IncidenciaFechaBajaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class EmpleadoTurnosRow
        Inherits Global.System.Data.DataRow
        
        Private _empleadosTurnosTable As RRHH_Empleados_TurnosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._empleadosTurnosTable = CType(Me.Table,RRHH_Empleados_TurnosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShiftId() As Integer
            Get
                Return CType(Me(Me._empleadosTurnosTable.IDColumn),Integer)
            End Get
            Set
                Me(Me._empleadosTurnosTable.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShiftEmployeeId() As Integer
            Get
                Return CType(Me(Me._empleadosTurnosTable.EmpleadoIDColumn),Integer)
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShiftOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.TurnoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''TurnoID'' de la tabla ''RRHH_Empleados_Turnos'' es "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.TurnoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShiftStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurno_AsignavionFecha_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurno_AsignavionFecha_Inicio'' de la tabla ''RR"& _ 
                            "HH_Empleados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurno_AsignavionFecha_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShiftEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurno_AsignavionFecha_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurno_AsignavionFecha_Fin'' de la tabla ''RRHH"& _ 
                            "_Empleados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurno_AsignavionFecha_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BreakStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Lunes_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Lunes_Inicio'' de la tabla ''RRHH_Empl"& _ 
                            "eados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Lunes_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BreakEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Lunes_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Lunes_Fin'' de la tabla ''RRHH_Emplead"& _ 
                            "os_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Lunes_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvertimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Martes_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Martes_Inicio'' de la tabla ''RRHH_Emp"& _ 
                            "leados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Martes_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvertimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Martes_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Martes_Fin'' de la tabla ''RRHH_Emplea"& _ 
                            "dos_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Martes_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LunchStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Miercoles_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Miercoles_Inicio'' de la tabla ''RRHH"& _ 
                            "_Empleados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Miercoles_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LunchEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Miercoles_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Miercoles_Fin'' de la tabla ''RRHH_Empl"& _ 
                            "eados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Miercoles_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NightStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Jueves_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Jueves_Inicio'' de la tabla ''RRHH_Empl"& _ 
                            "eados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Jueves_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NightEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Jueves_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Jueves_Fin'' de la tabla ''RRHH_Emplead"& _ 
                            "os_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Jueves_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReplacementStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Viernes_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Viernes_Inicio'' de la tabla ''RRHH_Empl"& _ 
                            "eados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Viernes_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReplacementEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Viernes_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Viernes_Fin'' de la tabla ''RRHH_Emplea"& _ 
                            "dos_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Viernes_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckIn() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Sabado_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Sabado_Inicio'' de la tabla ''RRHH_Empl"& _ 
                            "eados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Sabado_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckOut() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Sabado_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Sabado_Fin'' de la tabla ''RRHH_Emplead"& _ 
                            "os_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Sabado_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidFrom() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Domingo_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Domingo_Inicio'' de la tabla ''RRHH_Empl"& _ 
                            "eados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Domingo_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidTo() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Domingo_FinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_Domingo_Fin'' de la tabla ''RRHH_Emplea"& _ 
                            "dos_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_Domingo_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlannedStart() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_LimiteInferiorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_LimiteInferior'' de la tabla ''RRHH_Lab"& _ 
                            "orales_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_LimiteInferiorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlannedEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_LimiteSuperiorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_LimiteSuperior'' de la tabla ''RRHH_Lab"& _ 
                            "orales_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_LimiteSuperiorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_LunesTarde_InicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ''EmpleadoTurnoMod_LunesTarde_Inicio'' de la tabla ''RRHH"& _ 
                            "_Empleados_Turnos'' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._empleadosTurnosTable.EmpleadoTurnoMod_LunesTarde_InicioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
