Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class HumanResourcesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RRHH_AspirantesEmpleoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ApplicantRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.columnIDAspirante = MyBase.Columns(Singletons.SecondaryResource.GetString2(2459982))
            Me.columnNombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(63210))
            Me.columnApellidoPaterno = MyBase.Columns(Singletons.SecondaryResource.GetString2(434763))
            Me.columnApellidoMaterno = MyBase.Columns(Singletons.SecondaryResource.GetString2(434794))
            Me.columnDomicilio = MyBase.Columns(Singletons.SecondaryResource.GetString2(731845))
            Me.columnColonia = MyBase.Columns(Singletons.SecondaryResource.GetString2(213338))
            Me.columnEstado = MyBase.Columns(Singletons.SecondaryResource.GetString2(8821))
            Me.columnCodigoPostal = MyBase.Columns(Singletons.SecondaryResource.GetString2(1121408))
            Me.columnRFC = MyBase.Columns(Singletons.SecondaryResource.GetString2(70791))
            Me.columnIMSS = MyBase.Columns(Singletons.SecondaryResource.GetString2(2445765))
            Me.columnFechaNacimiento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2192971))
            Me.columnCURP = MyBase.Columns(Singletons.SecondaryResource.GetString2(2445756))
            Me.columnEmail = MyBase.Columns(Singletons.SecondaryResource.GetString2(393197))
            Me.columnSexo = MyBase.Columns(Singletons.SecondaryResource.GetString2(421555))
            Me.columnLugarNacimiento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460325))
            Me.columnNacionalidad = MyBase.Columns(Singletons.SecondaryResource.GetString2(213669))
            Me.columnViveCon = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460424))
            Me.columnEstadoCivil = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460460))
            Me.columnLicenciaManejo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460512))
            Me.columnPadeceEnfermedad = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460576))
            Me.columnEstatura = MyBase.Columns(Singletons.SecondaryResource.GetString2(2449428))
            Me.columnPeso = MyBase.Columns(Singletons.SecondaryResource.GetString2(2023387))
            Me.columnPasatiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460671))
            Me.columnMetaVida = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460719))
            Me.columnIDVacante = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460774))
            Me.columnTelefonoFijo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460970))
            Me.columnTelefonoCelular = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461026))
            Me.columnDaso_EstadoSalud = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474468))
            Me.columnDaso_Deporte = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474540))
            Me.columnDaso_Club = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474424))
            Me.columnDaso_Pasatiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461094))
            Me.columnDaso_Metavida = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461162))
            Me.columnFam_Padre_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471036))
            Me.columnFam_Padre_Vive = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471192))
            Me.columnFam_Padre_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471256))
            Me.columnFam_Padre_Domicilio = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471108))
            Me.columnFam_Madre_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471384))
            Me.columnFam_Madre_Vive = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471549))
            Me.columnFam_Madre_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471456))
            Me.columnFam_Madre_Domicilio = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461222))
            Me.columnFam_Conyuge_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471661))
            Me.columnFam_Conyuge_Vive = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471833))
            Me.columnFam_Conyuge_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471741))
            Me.columnFam_Conyuge_Domicilio = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461306))
            Me.columnFam_Hijo1_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461398))
            Me.columnFam_Hijo1_Vive = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461470))
            Me.columnFam_Hijo1_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461534))
            Me.columnFam_Hijo1_Domicilio = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461618))
            Me.columnFam_Hijo2_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461702))
            Me.columnFam_Hijo2_Vive = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461774))
            Me.columnFam_Hijo2_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461838))
            Me.columnFam_Hijo2_Domicilio = MyBase.Columns(Singletons.SecondaryResource.GetString2(2461922))
            Me.columnAca_Primaria_Escuela = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467430))
            Me.columnAca_Primaria_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467678))
            Me.columnAca_Primaria_Desde = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467518))
            Me.columnAca_Primaria_Hasta = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467598))
            Me.columnAca_Primaria_Documento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467334))
            Me.columnAca_Secundaria_Escuela = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466941))
            Me.columnAca_Secundaria_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467213))
            Me.columnAca_Secundaria_Desde = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467037))
            Me.columnAca_Secundaria_Hasta = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467125))
            Me.columnAca_Secundaria_Documento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466822))
            Me.columnAca_Preparatoria_Escuela = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466393))
            Me.columnAca_Preparatoria_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466497))
            Me.columnAca_Preparatoria_Desde = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466609))
            Me.columnAca_Preparatoria_Hasta = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466705))
            Me.columnAca_Preparatoria_Documento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466281))
            Me.columnAca_Carrera_Escuela = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465707))
            Me.columnAca_Carrera_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465523))
            Me.columnAca_Carrera_Desde = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465371))
            Me.columnAca_Carrera_Hasta = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465447))
            Me.columnAca_Carrera_Documento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465615))
            Me.columnAca_Carrera_Titulo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465291))
            Me.columnAca_Otro_Escuela = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465900))
            Me.columnAca_Otro_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466176))
            Me.columnAca_Otro_Desde = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466048))
            Me.columnAca_Otro_Hasta = MyBase.Columns(Singletons.SecondaryResource.GetString2(2466112))
            Me.columnAca_Otro_Documento = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465820))
            Me.columnAca_OtrosEstudios = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465972))
            Me.columnCono_Idioma = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470869))
            Me.columnCono_FuncionesOficina = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470921))
            Me.columnCono_PaquetesComputo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470781))
            Me.columnEmpleoAnterior1_Tiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468128))
            Me.columnEmpleoAnterior1_Empresa = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468015))
            Me.columnEmpleoAnterior1_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468560))
            Me.columnEmpleoAnterior1_Telefono = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468321))
            Me.columnEmpleoAnterior1_Puesto = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467823))
            Me.columnEmpleoAnterior1_Sueldo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2467919))
            Me.columnEmpleoAnterior1_MotivoSeparacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468703))
            Me.columnEmpleoAnterior1_Jefe = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468233))
            Me.columnEmpleoAnterior1_PuestoJefe = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468448))
            Me.columnEmpleoAnterior2_Tiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469166))
            Me.columnEmpleoAnterior2_Empresa = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468970))
            Me.columnEmpleoAnterior2_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469454))
            Me.columnEmpleoAnterior2_Telefono = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469262))
            Me.columnEmpleoAnterior2_Puesto = MyBase.Columns(Singletons.SecondaryResource.GetString2(2468874))
            Me.columnEmpleoAnterior2_Sueldo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469070))
            Me.columnEmpleoAnterior2_MotivoSeparacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469674))
            Me.columnEmpleoAnterior2_Jefe = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469366))
            Me.columnEmpleoAnterior2_PuestoJefe = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469562))
            Me.columnEmpleoAnterior3_Tiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470041))
            Me.columnEmpleoAnterior3_Empresa = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469941))
            Me.columnEmpleoAnterior3_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470673))
            Me.columnEmpleoAnterior3_Telefono = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470233))
            Me.columnEmpleoAnterior3_Puesto = MyBase.Columns(Singletons.SecondaryResource.GetString2(2469845))
            Me.columnEmpleoAnterior3_Sueldo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470137))
            Me.columnEmpleoAnterior3_MotivoSeparacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470537))
            Me.columnEmpleoAnterior3_Jefe = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470449))
            Me.columnEmpleoAnterior3_PuestoJefe = MyBase.Columns(Singletons.SecondaryResource.GetString2(2470337))
            Me.columnReferencia1_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2471951))
            Me.columnReferencia1_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472291))
            Me.columnReferencia1_Telefono = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472031))
            Me.columnReferencia1_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472119))
            Me.columnReferencia1_Tiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472211))
            Me.columnReferencia2_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472521))
            Me.columnReferencia2_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472769))
            Me.columnReferencia2_Telefono = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472681))
            Me.columnReferencia2_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472429))
            Me.columnReferencia2_Tiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472601))
            Me.columnReferencia3_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472886))
            Me.columnReferencia3_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473058))
            Me.columnReferencia3_Telefono = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473230))
            Me.columnReferencia3_Ocupacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2472966))
            Me.columnReferencia3_Tiempo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473150))
            Me.columnGeneral_ComoEntero = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462006))
            Me.columnGeneral_Automovil = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462086))
            Me.columnGeneral_AutoMarca = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462162))
            Me.columnGeneral_AutoModelo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462238))
            Me.columnGeneral_ParienteTrabajaNosotros = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462318))
            Me.columnGeneral_Deudas = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462450))
            Me.columnGeneral_DeudasMonto = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462514))
            Me.columnGeneral_IngresoExtra = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462598))
            Me.columnGeneral_CasaPropia = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462686))
            Me.columnGeneral_Renta = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462766))
            Me.columnGeneral_RentaMonto = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462826))
            Me.columnGeneral_PuedeViajar = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462906))
            Me.columnGeneral_FechaIniciarTrabajar = MyBase.Columns(Singletons.SecondaryResource.GetString2(2462990))
            Me.columnDaec_PersonasDependen = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463110))
            Me.columnDaec_PersonasVivenEnCasa = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463202))
            Me.columnDaec_MontoGastosMensuales = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463306))
            Me.columnDaec_AlguienAyudaGastos = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463414))
            Me.columnDaec_AyudaAportacion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463514))
            Me.columnDaec_Fumas = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474029))
            Me.columnDaec_FumarFrecuencia = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474077))
            Me.columnDaec_Beber = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473970))
            Me.columnDaec_BeberFrecuencia = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473873))
            Me.columnDaec_AccidenteAnterior = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473398))
            Me.columnDaec_AccidenteDescripcion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473545))
            Me.columnDaec_EnfermedadCronica = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474633))
            Me.columnDaec_EnfermedadCronicaDescripcion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474780))
            Me.columnDaec_Tatuaje = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474257))
            Me.columnDaec_TatuajeLugar = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474348))
            Me.columnDaec_Alergia = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473668))
            Me.columnDaec_AlergiaDescripcion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2473773))
            Me.columnDaec_Religion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474182))
            Me.columnEmer_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463602))
            Me.columnEmer_TelefonoFijo = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463654))
            Me.columnEmer_TelefonoCelular = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463730))
            Me.columnEmer_Direccion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463818))
            Me.columnEmer_Nombre1 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463882))
            Me.columnEmer_TelefonoFijo1 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2463938))
            Me.columnEmer_TelefonoCelular1 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464018))
            Me.columnEmer_Direccion1 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464110))
            Me.columnEmer_Nombre2 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464178))
            Me.columnEmer_TelefonoFijo2 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464234))
            Me.columnEmer_TelefonoCelular2 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464314))
            Me.columnEmer_Direccion2 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464406))
            Me.columnDomicilio_Cruzamiento1 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464757))
            Me.columnDomicilio_Cruzamiento2 = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464661))
            Me.columnDomicilio_Numero = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464589))
            Me.columnStatusAspirante = MyBase.Columns(Singletons.SecondaryResource.GetString2(2460034))
            Me.columnDomicilio_Ciudad = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464853))
            Me.columnAca_Diplomado_Nombre = MyBase.Columns(Singletons.SecondaryResource.GetString2(2464944))
            Me.columnAca_Diplomado_Duracion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465180))
            Me.columnAca_Diplomado_Institucion = MyBase.Columns(Singletons.SecondaryResource.GetString2(2465055))
            Me.columnFechaAlta = MyBase.Columns(Singletons.SecondaryResource.GetString2(295958))
            Me.columnFileCredencial = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474920))
            Me.columnFileCurriculum = MyBase.Columns(Singletons.SecondaryResource.GetString2(2474984))
            Me.columnFileFoto = MyBase.Columns(Singletons.SecondaryResource.GetString2(2475048))
        End Sub
        
    End Class
    
    
    Private tableRRHH_AspirantesEmpleo As RRHH_AspirantesEmpleoDataTable
    
    Private tableRRHH_Incidencias As RRHH_IncidenciasDataTable
    
    Private tableRRHH_Vacantes As RRHH_VacantesDataTable
    
    Private tableRRHH_Turnos As RRHH_TurnosDataTable
    
    Private tableRRHH_Empleados_Incidencias As RRHH_Empleados_IncidenciasDataTable
    
    Private tableRRHH_Empleados_Turnos As RRHH_Empleados_TurnosDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property RRHH_AspirantesEmpleo() As RRHH_AspirantesEmpleoDataTable
        Get
            Return Me.tableRRHH_AspirantesEmpleo
        End Get
    End Property
    
    Public ReadOnly Property RRHH_Incidencias() As RRHH_IncidenciasDataTable
        Get
            Return Me.tableRRHH_Incidencias
        End Get
    End Property
    
    Public ReadOnly Property RRHH_Vacantes() As RRHH_VacantesDataTable
        Get
            Return Me.tableRRHH_Vacantes
        End Get
    End Property
    
    Public ReadOnly Property RRHH_Turnos() As RRHH_TurnosDataTable
        Get
            Return Me.tableRRHH_Turnos
        End Get
    End Property
    
    Public ReadOnly Property RRHH_Empleados_Incidencias() As RRHH_Empleados_IncidenciasDataTable
        Get
            Return Me.tableRRHH_Empleados_Incidencias
        End Get
    End Property
    
    Public ReadOnly Property RRHH_Empleados_Turnos() As RRHH_Empleados_TurnosDataTable
        Get
            Return Me.tableRRHH_Empleados_Turnos
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "HumanResourcesDataSet"
        Me.tableRRHH_AspirantesEmpleo = New RRHH_AspirantesEmpleoDataTable()
        MyBase.Tables.Add(Me.tableRRHH_AspirantesEmpleo)
        Me.tableRRHH_Incidencias = New RRHH_IncidenciasDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Incidencias)
        Me.tableRRHH_Vacantes = New RRHH_VacantesDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Vacantes)
        Me.tableRRHH_Turnos = New RRHH_TurnosDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Turnos)
        Me.tableRRHH_Empleados_Incidencias = New RRHH_Empleados_IncidenciasDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Empleados_Incidencias)
        Me.tableRRHH_Empleados_Turnos = New RRHH_Empleados_TurnosDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Empleados_Turnos)
    End Sub
    
    
    Partial Public Class RRHH_AspirantesEmpleoDataTable
        
        Private columnIDAspirante As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnApellidoPaterno As Global.System.Data.DataColumn
        
        Private columnApellidoMaterno As Global.System.Data.DataColumn
        
        Private columnDomicilio As Global.System.Data.DataColumn
        
        Private columnColonia As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnCodigoPostal As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnIMSS As Global.System.Data.DataColumn
        
        Private columnFechaNacimiento As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnLugarNacimiento As Global.System.Data.DataColumn
        
        Private columnNacionalidad As Global.System.Data.DataColumn
        
        Private columnViveCon As Global.System.Data.DataColumn
        
        Private columnEstadoCivil As Global.System.Data.DataColumn
        
        Private columnLicenciaManejo As Global.System.Data.DataColumn
        
        Private columnPadeceEnfermedad As Global.System.Data.DataColumn
        
        Private columnEstatura As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnPasatiempo As Global.System.Data.DataColumn
        
        Private columnMetaVida As Global.System.Data.DataColumn
        
        Private columnIDVacante As Global.System.Data.DataColumn
        
        Private columnTelefonoFijo As Global.System.Data.DataColumn
        
        Private columnTelefonoCelular As Global.System.Data.DataColumn
        
        Private columnDaso_EstadoSalud As Global.System.Data.DataColumn
        
        Private columnDaso_Deporte As Global.System.Data.DataColumn
        
        Private columnDaso_Club As Global.System.Data.DataColumn
        
        Private columnDaso_Pasatiempo As Global.System.Data.DataColumn
        
        Private columnDaso_Metavida As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Domicilio As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Titulo As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Documento As Global.System.Data.DataColumn
        
        Private columnAca_OtrosEstudios As Global.System.Data.DataColumn
        
        Private columnCono_Idioma As Global.System.Data.DataColumn
        
        Private columnCono_FuncionesOficina As Global.System.Data.DataColumn
        
        Private columnCono_PaquetesComputo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Tiempo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Empresa As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Puesto As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Sueldo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_MotivoSeparacion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Jefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_PuestoJefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Tiempo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Empresa As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Puesto As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Sueldo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_MotivoSeparacion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Jefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_PuestoJefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Tiempo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Empresa As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Puesto As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Sueldo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_MotivoSeparacion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Jefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_PuestoJefe As Global.System.Data.DataColumn
        
        Private columnReferencia1_Nombre As Global.System.Data.DataColumn
        
        Private columnReferencia1_Direccion As Global.System.Data.DataColumn
        
        Private columnReferencia1_Telefono As Global.System.Data.DataColumn
        
        Private columnReferencia1_Ocupacion As Global.System.Data.DataColumn
        
        Private columnReferencia1_Tiempo As Global.System.Data.DataColumn
        
        Private columnReferencia2_Nombre As Global.System.Data.DataColumn
        
        Private columnReferencia2_Direccion As Global.System.Data.DataColumn
        
        Private columnReferencia2_Telefono As Global.System.Data.DataColumn
        
        Private columnReferencia2_Ocupacion As Global.System.Data.DataColumn
        
        Private columnReferencia2_Tiempo As Global.System.Data.DataColumn
        
        Private columnReferencia3_Nombre As Global.System.Data.DataColumn
        
        Private columnReferencia3_Direccion As Global.System.Data.DataColumn
        
        Private columnReferencia3_Telefono As Global.System.Data.DataColumn
        
        Private columnReferencia3_Ocupacion As Global.System.Data.DataColumn
        
        Private columnReferencia3_Tiempo As Global.System.Data.DataColumn
        
        Private columnGeneral_ComoEntero As Global.System.Data.DataColumn
        
        Private columnGeneral_Automovil As Global.System.Data.DataColumn
        
        Private columnGeneral_AutoMarca As Global.System.Data.DataColumn
        
        Private columnGeneral_AutoModelo As Global.System.Data.DataColumn
        
        Private columnGeneral_ParienteTrabajaNosotros As Global.System.Data.DataColumn
        
        Private columnGeneral_Deudas As Global.System.Data.DataColumn
        
        Private columnGeneral_DeudasMonto As Global.System.Data.DataColumn
        
        Private columnGeneral_IngresoExtra As Global.System.Data.DataColumn
        
        Private columnGeneral_CasaPropia As Global.System.Data.DataColumn
        
        Private columnGeneral_Renta As Global.System.Data.DataColumn
        
        Private columnGeneral_RentaMonto As Global.System.Data.DataColumn
        
        Private columnGeneral_PuedeViajar As Global.System.Data.DataColumn
        
        Private columnGeneral_FechaIniciarTrabajar As Global.System.Data.DataColumn
        
        Private columnDaec_PersonasDependen As Global.System.Data.DataColumn
        
        Private columnDaec_PersonasVivenEnCasa As Global.System.Data.DataColumn
        
        Private columnDaec_MontoGastosMensuales As Global.System.Data.DataColumn
        
        Private columnDaec_AlguienAyudaGastos As Global.System.Data.DataColumn
        
        Private columnDaec_AyudaAportacion As Global.System.Data.DataColumn
        
        Private columnDaec_Fumas As Global.System.Data.DataColumn
        
        Private columnDaec_FumarFrecuencia As Global.System.Data.DataColumn
        
        Private columnDaec_Beber As Global.System.Data.DataColumn
        
        Private columnDaec_BeberFrecuencia As Global.System.Data.DataColumn
        
        Private columnDaec_AccidenteAnterior As Global.System.Data.DataColumn
        
        Private columnDaec_AccidenteDescripcion As Global.System.Data.DataColumn
        
        Private columnDaec_EnfermedadCronica As Global.System.Data.DataColumn
        
        Private columnDaec_EnfermedadCronicaDescripcion As Global.System.Data.DataColumn
        
        Private columnDaec_Tatuaje As Global.System.Data.DataColumn
        
        Private columnDaec_TatuajeLugar As Global.System.Data.DataColumn
        
        Private columnDaec_Alergia As Global.System.Data.DataColumn
        
        Private columnDaec_AlergiaDescripcion As Global.System.Data.DataColumn
        
        Private columnDaec_Religion As Global.System.Data.DataColumn
        
        Private columnEmer_Nombre As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoFijo As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoCelular As Global.System.Data.DataColumn
        
        Private columnEmer_Direccion As Global.System.Data.DataColumn
        
        Private columnEmer_Nombre1 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoFijo1 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoCelular1 As Global.System.Data.DataColumn
        
        Private columnEmer_Direccion1 As Global.System.Data.DataColumn
        
        Private columnEmer_Nombre2 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoFijo2 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoCelular2 As Global.System.Data.DataColumn
        
        Private columnEmer_Direccion2 As Global.System.Data.DataColumn
        
        Private columnDomicilio_Cruzamiento1 As Global.System.Data.DataColumn
        
        Private columnDomicilio_Cruzamiento2 As Global.System.Data.DataColumn
        
        Private columnDomicilio_Numero As Global.System.Data.DataColumn
        
        Private columnStatusAspirante As Global.System.Data.DataColumn
        
        Private columnDomicilio_Ciudad As Global.System.Data.DataColumn
        
        Private columnAca_Diplomado_Nombre As Global.System.Data.DataColumn
        
        Private columnAca_Diplomado_Duracion As Global.System.Data.DataColumn
        
        Private columnAca_Diplomado_Institucion As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnFileCredencial As Global.System.Data.DataColumn
        
        Private columnFileCurriculum As Global.System.Data.DataColumn
        
        Private columnFileFoto As Global.System.Data.DataColumn
        
        Private columnCaracteristicas_Vacante As Global.System.Data.DataColumn
        
        Private columnUbicacion As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnExperiencia_Laboral As Global.System.Data.DataColumn
        
        Private columnLugar_Entrevista As Global.System.Data.DataColumn
        
        Private columnResultado_Entrevista As Global.System.Data.DataColumn
        
        Private columnPersonas_Afectadas As Global.System.Data.DataColumn
        
        Private columnAntecedentes As Global.System.Data.DataColumn
        
        Private columnTr As Global.System.Data.DataColumn
        
        Private columnArl As Global.System.Data.DataColumn
        
        Private columnCcf As Global.System.Data.DataColumn
        
        Private columnPensiones As Global.System.Data.DataColumn
        
        Private columnCodPersonal As Global.System.Data.DataColumn
        
        Private columnCodPcEnt As Global.System.Data.DataColumn
        
        Private columnNro_Postulante As Global.System.Data.DataColumn
        
        Private columnFlagApto As Global.System.Data.DataColumn
        
        Private columnCodDpto As Global.System.Data.DataColumn
        
        Private columnFlagCitado As Global.System.Data.DataColumn
        
        Private columnNombresCompletos As Global.System.Data.DataColumn
        
        Private columnFlagPreseleccionado As Global.System.Data.DataColumn
        
        Private columnApePaterno As Global.System.Data.DataColumn
        
        Private columnFlagSeleccionado As Global.System.Data.DataColumn
        
        Private columnApeMaterno As Global.System.Data.DataColumn
        
        Private columnFlagCancelado As Global.System.Data.DataColumn
        
        Private columnFlagProgramado As Global.System.Data.DataColumn
        
        Private columnAreasTrabaja As Global.System.Data.DataColumn
        
        Private columnFlagEntrevistado As Global.System.Data.DataColumn
        
        Private columnCodFuentePost As Global.System.Data.DataColumn
        
        Private columnComentarios As Global.System.Data.DataColumn
        
        Private columnCodCargoPP As Global.System.Data.DataColumn
        
        Private columnObsCitado As Global.System.Data.DataColumn
        
        Private columnObsSeleccionado As Global.System.Data.DataColumn
        
        Private columnObsFlagCancelado As Global.System.Data.DataColumn
        
        Private columnObsFlagPreseleccionado As Global.System.Data.DataColumn
        
        Private columnObsFlagApto As Global.System.Data.DataColumn
        
        Private columnCodPersonalAut As Global.System.Data.DataColumn
        
        Private columnApePaternoAut As Global.System.Data.DataColumn
        
        Private columnApeMaternoAut As Global.System.Data.DataColumn
        
        Private columnNombresAut As Global.System.Data.DataColumn
        
        Private columnCodCargoAut As Global.System.Data.DataColumn
        
        Private columnDesc_Cargo_Aut As Global.System.Data.DataColumn
        
        Private columnDesc_Cargo_PP As Global.System.Data.DataColumn
        
        Private columnDesc_Fuente_Post As Global.System.Data.DataColumn
        
        Private columnDesc_Area_Trabaja As Global.System.Data.DataColumn
        
        Private columnDesc_Nro_Registro As Global.System.Data.DataColumn
        
        Private columnDesc_Dpto As Global.System.Data.DataColumn
        
        Private columnDesc_Municipio As Global.System.Data.DataColumn
        
        Private columnDesc_Estado_Civil As Global.System.Data.DataColumn
        
        Private columnDesc_Pc_Ent As Global.System.Data.DataColumn
        
        Private columnFechaReg As Global.System.Data.DataColumn
        
        Private columnDesc_Estado As Global.System.Data.DataColumn
        
        Private columnDesc_Nivel_Academico As Global.System.Data.DataColumn
        
        Private columnDesc_Conocimiento As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_AspirantesEmpleo"
            Me.BeginInit
            Me.InitClass
            Me.InitRowColumns
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDAspiranteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAspirante
            End Get
        End Property
        
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        Public ReadOnly Property ApellidoPaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaterno
            End Get
        End Property
        
        Public ReadOnly Property ApellidoMaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaterno
            End Get
        End Property
        
        Public ReadOnly Property DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilio
            End Get
        End Property
        
        Public ReadOnly Property ColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonia
            End Get
        End Property
        
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        Public ReadOnly Property CodigoPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostal
            End Get
        End Property
        
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        Public ReadOnly Property IMSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSS
            End Get
        End Property
        
        Public ReadOnly Property FechaNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaNacimiento
            End Get
        End Property
        
        Public ReadOnly Property CURPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURP
            End Get
        End Property
        
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        Public ReadOnly Property SexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexo
            End Get
        End Property
        
        Public ReadOnly Property LugarNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarNacimiento
            End Get
        End Property
        
        Public ReadOnly Property NacionalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacionalidad
            End Get
        End Property
        
        Public ReadOnly Property ViveConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViveCon
            End Get
        End Property
        
        Public ReadOnly Property EstadoCivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoCivil
            End Get
        End Property
        
        Public ReadOnly Property LicenciaManejoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenciaManejo
            End Get
        End Property
        
        Public ReadOnly Property PadeceEnfermedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPadeceEnfermedad
            End Get
        End Property
        
        Public ReadOnly Property EstaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatura
            End Get
        End Property
        
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property
        
        Public ReadOnly Property PasatiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasatiempo
            End Get
        End Property
        
        Public ReadOnly Property MetaVidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaVida
            End Get
        End Property
        
        Public ReadOnly Property IDVacanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDVacante
            End Get
        End Property
        
        Public ReadOnly Property TelefonoFijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoFijo
            End Get
        End Property
        
        Public ReadOnly Property TelefonoCelularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoCelular
            End Get
        End Property
        
        Public ReadOnly Property Daso_EstadoSaludColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaso_EstadoSalud
            End Get
        End Property
        
        Public ReadOnly Property Daso_DeporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaso_Deporte
            End Get
        End Property
        
        Public ReadOnly Property Daso_ClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaso_Club
            End Get
        End Property
        
        Public ReadOnly Property Daso_PasatiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaso_Pasatiempo
            End Get
        End Property
        
        Public ReadOnly Property Daso_MetavidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaso_Metavida
            End Get
        End Property
        
        Public ReadOnly Property Fam_Padre_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Padre_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Fam_Padre_ViveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Padre_Vive
            End Get
        End Property
        
        Public ReadOnly Property Fam_Padre_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Padre_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Fam_Padre_DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Padre_Domicilio
            End Get
        End Property
        
        Public ReadOnly Property Fam_Madre_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Madre_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Fam_Madre_ViveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Madre_Vive
            End Get
        End Property
        
        Public ReadOnly Property Fam_Madre_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Madre_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Fam_Madre_DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Madre_Domicilio
            End Get
        End Property
        
        Public ReadOnly Property Fam_Conyuge_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Conyuge_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Fam_Conyuge_ViveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Conyuge_Vive
            End Get
        End Property
        
        Public ReadOnly Property Fam_Conyuge_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Conyuge_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Fam_Conyuge_DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Conyuge_Domicilio
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo1_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo1_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo1_ViveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo1_Vive
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo1_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo1_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo1_DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo1_Domicilio
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo2_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo2_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo2_ViveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo2_Vive
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo2_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo2_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Fam_Hijo2_DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFam_Hijo2_Domicilio
            End Get
        End Property
        
        Public ReadOnly Property Aca_Primaria_EscuelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Primaria_Escuela
            End Get
        End Property
        
        Public ReadOnly Property Aca_Primaria_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Primaria_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Aca_Primaria_DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Primaria_Desde
            End Get
        End Property
        
        Public ReadOnly Property Aca_Primaria_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Primaria_Hasta
            End Get
        End Property
        
        Public ReadOnly Property Aca_Primaria_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Primaria_Documento
            End Get
        End Property
        
        Public ReadOnly Property Aca_Secundaria_EscuelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Secundaria_Escuela
            End Get
        End Property
        
        Public ReadOnly Property Aca_Secundaria_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Secundaria_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Aca_Secundaria_DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Secundaria_Desde
            End Get
        End Property
        
        Public ReadOnly Property Aca_Secundaria_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Secundaria_Hasta
            End Get
        End Property
        
        Public ReadOnly Property Aca_Secundaria_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Secundaria_Documento
            End Get
        End Property
        
        Public ReadOnly Property Aca_Preparatoria_EscuelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Preparatoria_Escuela
            End Get
        End Property
        
        Public ReadOnly Property Aca_Preparatoria_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Preparatoria_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Aca_Preparatoria_DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Preparatoria_Desde
            End Get
        End Property
        
        Public ReadOnly Property Aca_Preparatoria_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Preparatoria_Hasta
            End Get
        End Property
        
        Public ReadOnly Property Aca_Preparatoria_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Preparatoria_Documento
            End Get
        End Property
        
        Public ReadOnly Property Aca_Carrera_EscuelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Carrera_Escuela
            End Get
        End Property
        
        Public ReadOnly Property Aca_Carrera_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Carrera_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Aca_Carrera_DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Carrera_Desde
            End Get
        End Property
        
        Public ReadOnly Property Aca_Carrera_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Carrera_Hasta
            End Get
        End Property
        
        Public ReadOnly Property Aca_Carrera_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Carrera_Documento
            End Get
        End Property
        
        Public ReadOnly Property Aca_Carrera_TituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Carrera_Titulo
            End Get
        End Property
        
        Public ReadOnly Property Aca_Otro_EscuelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Otro_Escuela
            End Get
        End Property
        
        Public ReadOnly Property Aca_Otro_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Otro_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Aca_Otro_DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Otro_Desde
            End Get
        End Property
        
        Public ReadOnly Property Aca_Otro_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Otro_Hasta
            End Get
        End Property
        
        Public ReadOnly Property Aca_Otro_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_Otro_Documento
            End Get
        End Property
        
        Public ReadOnly Property Aca_OtrosEstudiosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAca_OtrosEstudios
            End Get
        End Property
        
        Public ReadOnly Property Cono_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCono_Idioma
            End Get
        End Property
        
        Public ReadOnly Property Cono_FuncionesOficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCono_FuncionesOficina
            End Get
        End Property
        
        Public ReadOnly Property Cono_PaquetesComputoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCono_PaquetesComputo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Tiempo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Empresa
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Direccion
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Telefono
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_PuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Puesto
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_SueldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Sueldo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_MotivoSeparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_MotivoSeparacion
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_JefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_Jefe
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior1_PuestoJefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior1_PuestoJefe
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Tiempo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Empresa
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Direccion
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Telefono
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_PuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Puesto
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_SueldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Sueldo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_MotivoSeparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_MotivoSeparacion
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_JefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_Jefe
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior2_PuestoJefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior2_PuestoJefe
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Tiempo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Empresa
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Direccion
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Telefono
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_PuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Puesto
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_SueldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Sueldo
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_MotivoSeparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_MotivoSeparacion
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_JefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_Jefe
            End Get
        End Property
        
        Public ReadOnly Property EmpleoAnterior3_PuestoJefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleoAnterior3_PuestoJefe
            End Get
        End Property
        
        Public ReadOnly Property Referencia1_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia1_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Referencia1_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia1_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Referencia1_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia1_Telefono
            End Get
        End Property
        
        Public ReadOnly Property Referencia1_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia1_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Referencia1_TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia1_Tiempo
            End Get
        End Property
        
        Public ReadOnly Property Referencia2_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia2_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Referencia2_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia2_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Referencia2_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia2_Telefono
            End Get
        End Property
        
        Public ReadOnly Property Referencia2_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia2_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Referencia2_TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia2_Tiempo
            End Get
        End Property
        
        Public ReadOnly Property Referencia3_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia3_Nombre
            End Get
        End Property
        
        Public ReadOnly Property Referencia3_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia3_Direccion
            End Get
        End Property
        
        Public ReadOnly Property Referencia3_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia3_Telefono
            End Get
        End Property
        
        Public ReadOnly Property Referencia3_OcupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia3_Ocupacion
            End Get
        End Property
        
        Public ReadOnly Property Referencia3_TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia3_Tiempo
            End Get
        End Property
        
        Public ReadOnly Property Caracteristicas_VacanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaracteristicas_Vacante
            End Get
        End Property
        
        Public ReadOnly Property UbicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion
            End Get
        End Property
        
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        Public ReadOnly Property Experiencia_LaboralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExperiencia_Laboral
            End Get
        End Property
        
        Public ReadOnly Property Lugar_EntrevistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_Entrevista
            End Get
        End Property
        
        Public ReadOnly Property Resultado_EntrevistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultado_Entrevista
            End Get
        End Property
        
        Public ReadOnly Property Personas_AfectadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonas_Afectadas
            End Get
        End Property
        
        Public ReadOnly Property AntecedentesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntecedentes
            End Get
        End Property
        
        Public ReadOnly Property TrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTr
            End Get
        End Property
        
        Public ReadOnly Property ArlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArl
            End Get
        End Property
        
        Public ReadOnly Property CcfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcf
            End Get
        End Property
        
        Public ReadOnly Property PensionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensiones
            End Get
        End Property
        
        Public ReadOnly Property CodPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPersonal
            End Get
        End Property
        
        Public ReadOnly Property CodPcEntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPcEnt
            End Get
        End Property
        
        Public ReadOnly Property Nro_PostulanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNro_Postulante
            End Get
        End Property
        
        Public ReadOnly Property FlagAptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagApto
            End Get
        End Property
        
        Public ReadOnly Property CodDptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodDpto
            End Get
        End Property
        
        Public ReadOnly Property FlagCitadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagCitado
            End Get
        End Property
        
        Public ReadOnly Property NombresCompletosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombresCompletos
            End Get
        End Property
        
        Public ReadOnly Property FlagPreseleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagPreseleccionado
            End Get
        End Property
        
        Public ReadOnly Property ApePaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApePaterno
            End Get
        End Property
        
        Public ReadOnly Property FlagSeleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagSeleccionado
            End Get
        End Property
        
        Public ReadOnly Property ApeMaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApeMaterno
            End Get
        End Property
        
        Public ReadOnly Property FlagCanceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagCancelado
            End Get
        End Property
        
        Public ReadOnly Property FlagProgramadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagProgramado
            End Get
        End Property
        
        Public ReadOnly Property AreasTrabajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreasTrabaja
            End Get
        End Property
        
        Public ReadOnly Property FlagEntrevistadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagEntrevistado
            End Get
        End Property
        
        Public ReadOnly Property CodFuentePostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFuentePost
            End Get
        End Property
        
        Public ReadOnly Property ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentarios
            End Get
        End Property
        
        Public ReadOnly Property CodCargoPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCargoPP
            End Get
        End Property
        
        Public ReadOnly Property ObsCitadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsCitado
            End Get
        End Property
        
        Public ReadOnly Property ObsSeleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsSeleccionado
            End Get
        End Property
        
        Public ReadOnly Property ObsFlagCanceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsFlagCancelado
            End Get
        End Property
        
        Public ReadOnly Property ObsFlagPreseleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsFlagPreseleccionado
            End Get
        End Property
        
        Public ReadOnly Property ObsFlagAptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsFlagApto
            End Get
        End Property
        
        Public ReadOnly Property CodPersonalAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPersonalAut
            End Get
        End Property
        
        Public ReadOnly Property ApePaternoAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApePaternoAut
            End Get
        End Property
        
        Public ReadOnly Property ApeMaternoAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApeMaternoAut
            End Get
        End Property
        
        Public ReadOnly Property NombresAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombresAut
            End Get
        End Property
        
        Public ReadOnly Property CodCargoAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCargoAut
            End Get
        End Property
        
        Public ReadOnly Property Desc_Cargo_AutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Cargo_Aut
            End Get
        End Property
        
        Public ReadOnly Property Desc_Cargo_PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Cargo_PP
            End Get
        End Property
        
        Public ReadOnly Property Desc_Fuente_PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Fuente_Post
            End Get
        End Property
        
        Public ReadOnly Property Desc_Area_TrabajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Area_Trabaja
            End Get
        End Property
        
        Public ReadOnly Property Desc_Nro_RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Nro_Registro
            End Get
        End Property
        
        Public ReadOnly Property Desc_DptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Dpto
            End Get
        End Property
        
        Public ReadOnly Property Desc_MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Municipio
            End Get
        End Property
        
        Public ReadOnly Property Desc_Estado_CivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Estado_Civil
            End Get
        End Property
        
        Public ReadOnly Property Desc_Pc_EntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Pc_Ent
            End Get
        End Property
        
        Public ReadOnly Property FechaRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaReg
            End Get
        End Property
        
        Public ReadOnly Property Desc_EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Estado
            End Get
        End Property
        
        Public ReadOnly Property Desc_Nivel_AcademicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Nivel_Academico
            End Get
        End Property
        
        Public ReadOnly Property Desc_ConocimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Conocimiento
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ApplicantRow
            Get
                Return CType(Me.Rows(index),ApplicantRow)
            End Get
        End Property
        
        Public Function NewApplicantRow() As ApplicantRow
            Return CType(Me.NewRow,ApplicantRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_AspirantesEmpleoDataTable()
        End Function
        
        'Columns that ApplicantRow reads beyond those of InitClass.
        Private Sub InitRowColumns()
            Me.columnCaracteristicas_Vacante = New Global.System.Data.DataColumn("Caracteristicas_Vacante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaracteristicas_Vacante)
            Me.columnUbicacion = New Global.System.Data.DataColumn("Ubicacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicacion)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnExperiencia_Laboral = New Global.System.Data.DataColumn("Experiencia_Laboral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExperiencia_Laboral)
            Me.columnLugar_Entrevista = New Global.System.Data.DataColumn("Lugar_Entrevista", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_Entrevista)
            Me.columnResultado_Entrevista = New Global.System.Data.DataColumn("Resultado_Entrevista", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultado_Entrevista)
            Me.columnPersonas_Afectadas = New Global.System.Data.DataColumn("Personas_Afectadas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonas_Afectadas)
            Me.columnAntecedentes = New Global.System.Data.DataColumn("Antecedentes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntecedentes)
            Me.columnTr = New Global.System.Data.DataColumn("Tr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTr)
            Me.columnArl = New Global.System.Data.DataColumn("Arl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArl)
            Me.columnCcf = New Global.System.Data.DataColumn("Ccf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcf)
            Me.columnPensiones = New Global.System.Data.DataColumn("Pensiones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensiones)
            Me.columnCodPersonal = New Global.System.Data.DataColumn("CodPersonal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPersonal)
            Me.columnCodPcEnt = New Global.System.Data.DataColumn("CodPcEnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPcEnt)
            Me.columnNro_Postulante = New Global.System.Data.DataColumn("Nro_Postulante", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNro_Postulante)
            Me.columnFlagApto = New Global.System.Data.DataColumn("FlagApto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagApto)
            Me.columnCodDpto = New Global.System.Data.DataColumn("CodDpto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodDpto)
            Me.columnFlagCitado = New Global.System.Data.DataColumn("FlagCitado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagCitado)
            Me.columnNombresCompletos = New Global.System.Data.DataColumn("NombresCompletos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombresCompletos)
            Me.columnFlagPreseleccionado = New Global.System.Data.DataColumn("FlagPreseleccionado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagPreseleccionado)
            Me.columnApePaterno = New Global.System.Data.DataColumn("ApePaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApePaterno)
            Me.columnFlagSeleccionado = New Global.System.Data.DataColumn("FlagSeleccionado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagSeleccionado)
            Me.columnApeMaterno = New Global.System.Data.DataColumn("ApeMaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApeMaterno)
            Me.columnFlagCancelado = New Global.System.Data.DataColumn("FlagCancelado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagCancelado)
            Me.columnFlagProgramado = New Global.System.Data.DataColumn("FlagProgramado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagProgramado)
            Me.columnAreasTrabaja = New Global.System.Data.DataColumn("AreasTrabaja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreasTrabaja)
            Me.columnFlagEntrevistado = New Global.System.Data.DataColumn("FlagEntrevistado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagEntrevistado)
            Me.columnCodFuentePost = New Global.System.Data.DataColumn("CodFuentePost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFuentePost)
            Me.columnComentarios = New Global.System.Data.DataColumn("Comentarios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentarios)
            Me.columnCodCargoPP = New Global.System.Data.DataColumn("CodCargoPP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCargoPP)
            Me.columnObsCitado = New Global.System.Data.DataColumn("ObsCitado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsCitado)
            Me.columnObsSeleccionado = New Global.System.Data.DataColumn("ObsSeleccionado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsSeleccionado)
            Me.columnObsFlagCancelado = New Global.System.Data.DataColumn("ObsFlagCancelado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsFlagCancelado)
            Me.columnObsFlagPreseleccionado = New Global.System.Data.DataColumn("ObsFlagPreseleccionado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsFlagPreseleccionado)
            Me.columnObsFlagApto = New Global.System.Data.DataColumn("ObsFlagApto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsFlagApto)
            Me.columnCodPersonalAut = New Global.System.Data.DataColumn("CodPersonalAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPersonalAut)
            Me.columnApePaternoAut = New Global.System.Data.DataColumn("ApePaternoAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApePaternoAut)
            Me.columnApeMaternoAut = New Global.System.Data.DataColumn("ApeMaternoAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApeMaternoAut)
            Me.columnNombresAut = New Global.System.Data.DataColumn("NombresAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombresAut)
            Me.columnCodCargoAut = New Global.System.Data.DataColumn("CodCargoAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCargoAut)
            Me.columnDesc_Cargo_Aut = New Global.System.Data.DataColumn("Desc_Cargo_Aut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Cargo_Aut)
            Me.columnDesc_Cargo_PP = New Global.System.Data.DataColumn("Desc_Cargo_PP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Cargo_PP)
            Me.columnDesc_Fuente_Post = New Global.System.Data.DataColumn("Desc_Fuente_Post", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Fuente_Post)
            Me.columnDesc_Area_Trabaja = New Global.System.Data.DataColumn("Desc_Area_Trabaja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Area_Trabaja)
            Me.columnDesc_Nro_Registro = New Global.System.Data.DataColumn("Desc_Nro_Registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Nro_Registro)
            Me.columnDesc_Dpto = New Global.System.Data.DataColumn("Desc_Dpto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Dpto)
            Me.columnDesc_Municipio = New Global.System.Data.DataColumn("Desc_Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Municipio)
            Me.columnDesc_Estado_Civil = New Global.System.Data.DataColumn("Desc_Estado_Civil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Estado_Civil)
            Me.columnDesc_Pc_Ent = New Global.System.Data.DataColumn("Desc_Pc_Ent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Pc_Ent)
            Me.columnFechaReg = New Global.System.Data.DataColumn("FechaReg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaReg)
            Me.columnDesc_Estado = New Global.System.Data.DataColumn("Desc_Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Estado)
            Me.columnDesc_Nivel_Academico = New Global.System.Data.DataColumn("Desc_Nivel_Academico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Nivel_Academico)
            Me.columnDesc_Conocimiento = New Global.System.Data.DataColumn("Desc_Conocimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Conocimiento)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ApplicantRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ApplicantRow)
        End Function
    End Class
    
    Partial Public Class RRHH_IncidenciasDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Incidencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IncidentRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IncidentRow)
        End Function
    End Class
    
    Public NotInheritable Class IncidentRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class RRHH_VacantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobVacancyRow)
        
        Private columnNro_Vacante As Global.System.Data.DataColumn
        
        Private columnCodCargoPP As Global.System.Data.DataColumn
        
        Private columnDesc_Cargo_PP As Global.System.Data.DataColumn
        
        Private columnFechaIni As Global.System.Data.DataColumn
        
        Private columnFechaFin As Global.System.Data.DataColumn
        
        Private columnDesc_Vacante As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Vacantes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property Nro_VacanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNro_Vacante
            End Get
        End Property
        
        Public ReadOnly Property CodCargoPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCargoPP
            End Get
        End Property
        
        Public ReadOnly Property Desc_Cargo_PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Cargo_PP
            End Get
        End Property
        
        Public ReadOnly Property FechaIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaIni
            End Get
        End Property
        
        Public ReadOnly Property FechaFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFin
            End Get
        End Property
        
        Public ReadOnly Property Desc_VacanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Vacante
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As JobVacancyRow
            Get
                Return CType(Me.Rows(index),JobVacancyRow)
            End Get
        End Property
        
        Public Function NewJobVacancyRow() As JobVacancyRow
            Return CType(Me.NewRow,JobVacancyRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_VacantesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnNro_Vacante = MyBase.Columns("Nro_Vacante")
            Me.columnCodCargoPP = MyBase.Columns("CodCargoPP")
            Me.columnDesc_Cargo_PP = MyBase.Columns("Desc_Cargo_PP")
            Me.columnFechaIni = MyBase.Columns("FechaIni")
            Me.columnFechaFin = MyBase.Columns("FechaFin")
            Me.columnDesc_Vacante = MyBase.Columns("Desc_Vacante")
        End Sub
        
        Private Sub InitClass()
            Me.columnNro_Vacante = New Global.System.Data.DataColumn("Nro_Vacante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNro_Vacante)
            Me.columnCodCargoPP = New Global.System.Data.DataColumn("CodCargoPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCargoPP)
            Me.columnDesc_Cargo_PP = New Global.System.Data.DataColumn("Desc_Cargo_PP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Cargo_PP)
            Me.columnFechaIni = New Global.System.Data.DataColumn("FechaIni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaIni)
            Me.columnFechaFin = New Global.System.Data.DataColumn("FechaFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFin)
            Me.columnDesc_Vacante = New Global.System.Data.DataColumn("Desc_Vacante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Vacante)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobVacancyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobVacancyRow)
        End Function
    End Class
    
    Public Class RRHH_TurnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShiftRow)
        
        Private columnDiaTurno_Fecha As Global.System.Data.DataColumn
        
        Private columnDiaTurno_Planificado_Inicio As Global.System.Data.DataColumn
        
        Private columnDiaTurno_Planificado_Fin As Global.System.Data.DataColumn
        
        Private columnDiaTurno_Inicio As Global.System.Data.DataColumn
        
        Private columnDiaTurno_Fin As Global.System.Data.DataColumn
        
        Private columnDiaTurno_HorasTrabajadas As Global.System.Data.DataColumn
        
        Private columnDiaTurno_Vacaiones As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Turnos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property DiaTurno_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_Fecha
            End Get
        End Property
        
        Public ReadOnly Property DiaTurno_Planificado_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_Planificado_Inicio
            End Get
        End Property
        
        Public ReadOnly Property DiaTurno_Planificado_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_Planificado_Fin
            End Get
        End Property
        
        Public ReadOnly Property DiaTurno_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_Inicio
            End Get
        End Property
        
        Public ReadOnly Property DiaTurno_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_Fin
            End Get
        End Property
        
        Public ReadOnly Property DiaTurno_HorasTrabajadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_HorasTrabajadas
            End Get
        End Property
        
        Public ReadOnly Property DiaTurno_VacaionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTurno_Vacaiones
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShiftRow
            Get
                Return CType(Me.Rows(index),ShiftRow)
            End Get
        End Property
        
        Public Function NewShiftRow() As ShiftRow
            Return CType(Me.NewRow,ShiftRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_TurnosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnDiaTurno_Fecha = MyBase.Columns("DiaTurno_Fecha")
            Me.columnDiaTurno_Planificado_Inicio = MyBase.Columns("DiaTurno_Planificado_Inicio")
            Me.columnDiaTurno_Planificado_Fin = MyBase.Columns("DiaTurno_Planificado_Fin")
            Me.columnDiaTurno_Inicio = MyBase.Columns("DiaTurno_Inicio")
            Me.columnDiaTurno_Fin = MyBase.Columns("DiaTurno_Fin")
            Me.columnDiaTurno_HorasTrabajadas = MyBase.Columns("DiaTurno_HorasTrabajadas")
            Me.columnDiaTurno_Vacaiones = MyBase.Columns("DiaTurno_Vacaiones")
        End Sub
        
        Private Sub InitClass()
            Me.columnDiaTurno_Fecha = New Global.System.Data.DataColumn("DiaTurno_Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_Fecha)
            Me.columnDiaTurno_Planificado_Inicio = New Global.System.Data.DataColumn("DiaTurno_Planificado_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_Planificado_Inicio)
            Me.columnDiaTurno_Planificado_Fin = New Global.System.Data.DataColumn("DiaTurno_Planificado_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_Planificado_Fin)
            Me.columnDiaTurno_Inicio = New Global.System.Data.DataColumn("DiaTurno_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_Inicio)
            Me.columnDiaTurno_Fin = New Global.System.Data.DataColumn("DiaTurno_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_Fin)
            Me.columnDiaTurno_HorasTrabajadas = New Global.System.Data.DataColumn("DiaTurno_HorasTrabajadas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_HorasTrabajadas)
            Me.columnDiaTurno_Vacaiones = New Global.System.Data.DataColumn("DiaTurno_Vacaiones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTurno_Vacaiones)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShiftRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShiftRow)
        End Function
    End Class
    
    Public Class RRHH_Empleados_IncidenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AbsenceRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEmpleadoID As Global.System.Data.DataColumn
        
        Private columnIncidenciaID As Global.System.Data.DataColumn
        
        Private columnIncidenciaFecha As Global.System.Data.DataColumn
        
        Private columnIncidenciaHoras As Global.System.Data.DataColumn
        
        Private columnIncidenciaJustificacion As Global.System.Data.DataColumn
        
        Private columnIncidenciaObservaciones As Global.System.Data.DataColumn
        
        Private columnIncidenciaDescontar As Global.System.Data.DataColumn
        
        Private columnIncidenciaObservacionesTrabajador As Global.System.Data.DataColumn
        
        Private columnIncidenciaFecha_Inicio As Global.System.Data.DataColumn
        
        Private columnIncidenciaInsert_UsuarioID As Global.System.Data.DataColumn
        
        Private columnIncidenciaFecha_Solicitud As Global.System.Data.DataColumn
        
        Private columnIncidenciaFecha_Caducidad As Global.System.Data.DataColumn
        
        Private columnIncidenciaFecha_DescuentoNomina As Global.System.Data.DataColumn
        
        Private columnIncidenciaAprobada As Global.System.Data.DataColumn
        
        Private columnIncidenciaCaducada As Global.System.Data.DataColumn
        
        Private columnIncidenciaFechaBaja As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Empleados_Incidencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoID
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaID
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaFecha
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaHorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaHoras
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaJustificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaJustificacion
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaObservaciones
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaDescontarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaDescontar
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaObservacionesTrabajadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaObservacionesTrabajador
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaFecha_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaFecha_Inicio
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaInsert_UsuarioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaInsert_UsuarioID
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaFecha_SolicitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaFecha_Solicitud
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaFecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaFecha_Caducidad
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaFecha_DescuentoNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaFecha_DescuentoNomina
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaAprobadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaAprobada
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaCaducadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaCaducada
            End Get
        End Property
        
        Public ReadOnly Property IncidenciaFechaBajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidenciaFechaBaja
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AbsenceRow
            Get
                Return CType(Me.Rows(index),AbsenceRow)
            End Get
        End Property
        
        Public Function NewAbsenceRow() As AbsenceRow
            Return CType(Me.NewRow,AbsenceRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_Empleados_IncidenciasDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEmpleadoID = MyBase.Columns("EmpleadoID")
            Me.columnIncidenciaID = MyBase.Columns("IncidenciaID")
            Me.columnIncidenciaFecha = MyBase.Columns("IncidenciaFecha")
            Me.columnIncidenciaHoras = MyBase.Columns("IncidenciaHoras")
            Me.columnIncidenciaJustificacion = MyBase.Columns("IncidenciaJustificacion")
            Me.columnIncidenciaObservaciones = MyBase.Columns("IncidenciaObservaciones")
            Me.columnIncidenciaDescontar = MyBase.Columns("IncidenciaDescontar")
            Me.columnIncidenciaObservacionesTrabajador = MyBase.Columns("IncidenciaObservacionesTrabajador")
            Me.columnIncidenciaFecha_Inicio = MyBase.Columns("IncidenciaFecha_Inicio")
            Me.columnIncidenciaInsert_UsuarioID = MyBase.Columns("IncidenciaInsert_UsuarioID")
            Me.columnIncidenciaFecha_Solicitud = MyBase.Columns("IncidenciaFecha_Solicitud")
            Me.columnIncidenciaFecha_Caducidad = MyBase.Columns("IncidenciaFecha_Caducidad")
            Me.columnIncidenciaFecha_DescuentoNomina = MyBase.Columns("IncidenciaFecha_DescuentoNomina")
            Me.columnIncidenciaAprobada = MyBase.Columns("IncidenciaAprobada")
            Me.columnIncidenciaCaducada = MyBase.Columns("IncidenciaCaducada")
            Me.columnIncidenciaFechaBaja = MyBase.Columns("IncidenciaFechaBaja")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEmpleadoID = New Global.System.Data.DataColumn("EmpleadoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoID)
            Me.columnIncidenciaID = New Global.System.Data.DataColumn("IncidenciaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaID)
            Me.columnIncidenciaFecha = New Global.System.Data.DataColumn("IncidenciaFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaFecha)
            Me.columnIncidenciaHoras = New Global.System.Data.DataColumn("IncidenciaHoras", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaHoras)
            Me.columnIncidenciaJustificacion = New Global.System.Data.DataColumn("IncidenciaJustificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaJustificacion)
            Me.columnIncidenciaObservaciones = New Global.System.Data.DataColumn("IncidenciaObservaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaObservaciones)
            Me.columnIncidenciaDescontar = New Global.System.Data.DataColumn("IncidenciaDescontar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaDescontar)
            Me.columnIncidenciaObservacionesTrabajador = New Global.System.Data.DataColumn("IncidenciaObservacionesTrabajador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaObservacionesTrabajador)
            Me.columnIncidenciaFecha_Inicio = New Global.System.Data.DataColumn("IncidenciaFecha_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaFecha_Inicio)
            Me.columnIncidenciaInsert_UsuarioID = New Global.System.Data.DataColumn("IncidenciaInsert_UsuarioID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaInsert_UsuarioID)
            Me.columnIncidenciaFecha_Solicitud = New Global.System.Data.DataColumn("IncidenciaFecha_Solicitud", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaFecha_Solicitud)
            Me.columnIncidenciaFecha_Caducidad = New Global.System.Data.DataColumn("IncidenciaFecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaFecha_Caducidad)
            Me.columnIncidenciaFecha_DescuentoNomina = New Global.System.Data.DataColumn("IncidenciaFecha_DescuentoNomina", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaFecha_DescuentoNomina)
            Me.columnIncidenciaAprobada = New Global.System.Data.DataColumn("IncidenciaAprobada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaAprobada)
            Me.columnIncidenciaCaducada = New Global.System.Data.DataColumn("IncidenciaCaducada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaCaducada)
            Me.columnIncidenciaFechaBaja = New Global.System.Data.DataColumn("IncidenciaFechaBaja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidenciaFechaBaja)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AbsenceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AbsenceRow)
        End Function
    End Class
    
    Public Class RRHH_Empleados_TurnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpleadoTurnosRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEmpleadoID As Global.System.Data.DataColumn
        
        Private columnTurnoID As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurno_AsignavionFecha_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurno_AsignavionFecha_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Lunes_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Lunes_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Martes_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Martes_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Miercoles_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Miercoles_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Jueves_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Jueves_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Viernes_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Viernes_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Sabado_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Sabado_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Domingo_Inicio As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_Domingo_Fin As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_LimiteInferior As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_LimiteSuperior As Global.System.Data.DataColumn
        
        Private columnEmpleadoTurnoMod_LunesTarde_Inicio As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Empleados_Turnos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoID
            End Get
        End Property
        
        Public ReadOnly Property TurnoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnoID
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurno_AsignavionFecha_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurno_AsignavionFecha_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurno_AsignavionFecha_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurno_AsignavionFecha_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Lunes_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Lunes_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Lunes_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Lunes_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Martes_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Martes_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Martes_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Martes_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Miercoles_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Miercoles_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Miercoles_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Miercoles_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Jueves_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Jueves_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Jueves_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Jueves_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Viernes_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Viernes_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Viernes_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Viernes_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Sabado_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Sabado_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Sabado_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Sabado_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Domingo_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Domingo_Inicio
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_Domingo_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_Domingo_Fin
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_LimiteInferiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_LimiteInferior
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_LimiteSuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_LimiteSuperior
            End Get
        End Property
        
        Public ReadOnly Property EmpleadoTurnoMod_LunesTarde_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoTurnoMod_LunesTarde_Inicio
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmpleadoTurnosRow
            Get
                Return CType(Me.Rows(index),EmpleadoTurnosRow)
            End Get
        End Property
        
        Public Function NewEmpleadoTurnosRow() As EmpleadoTurnosRow
            Return CType(Me.NewRow,EmpleadoTurnosRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_Empleados_TurnosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEmpleadoID = MyBase.Columns("EmpleadoID")
            Me.columnTurnoID = MyBase.Columns("TurnoID")
            Me.columnEmpleadoTurno_AsignavionFecha_Inicio = MyBase.Columns("EmpleadoTurno_AsignavionFecha_Inicio")
            Me.columnEmpleadoTurno_AsignavionFecha_Fin = MyBase.Columns("EmpleadoTurno_AsignavionFecha_Fin")
            Me.columnEmpleadoTurnoMod_Lunes_Inicio = MyBase.Columns("EmpleadoTurnoMod_Lunes_Inicio")
            Me.columnEmpleadoTurnoMod_Lunes_Fin = MyBase.Columns("EmpleadoTurnoMod_Lunes_Fin")
            Me.columnEmpleadoTurnoMod_Martes_Inicio = MyBase.Columns("EmpleadoTurnoMod_Martes_Inicio")
            Me.columnEmpleadoTurnoMod_Martes_Fin = MyBase.Columns("EmpleadoTurnoMod_Martes_Fin")
            Me.columnEmpleadoTurnoMod_Miercoles_Inicio = MyBase.Columns("EmpleadoTurnoMod_Miercoles_Inicio")
            Me.columnEmpleadoTurnoMod_Miercoles_Fin = MyBase.Columns("EmpleadoTurnoMod_Miercoles_Fin")
            Me.columnEmpleadoTurnoMod_Jueves_Inicio = MyBase.Columns("EmpleadoTurnoMod_Jueves_Inicio")
            Me.columnEmpleadoTurnoMod_Jueves_Fin = MyBase.Columns("EmpleadoTurnoMod_Jueves_Fin")
            Me.columnEmpleadoTurnoMod_Viernes_Inicio = MyBase.Columns("EmpleadoTurnoMod_Viernes_Inicio")
            Me.columnEmpleadoTurnoMod_Viernes_Fin = MyBase.Columns("EmpleadoTurnoMod_Viernes_Fin")
            Me.columnEmpleadoTurnoMod_Sabado_Inicio = MyBase.Columns("EmpleadoTurnoMod_Sabado_Inicio")
            Me.columnEmpleadoTurnoMod_Sabado_Fin = MyBase.Columns("EmpleadoTurnoMod_Sabado_Fin")
            Me.columnEmpleadoTurnoMod_Domingo_Inicio = MyBase.Columns("EmpleadoTurnoMod_Domingo_Inicio")
            Me.columnEmpleadoTurnoMod_Domingo_Fin = MyBase.Columns("EmpleadoTurnoMod_Domingo_Fin")
            Me.columnEmpleadoTurnoMod_LimiteInferior = MyBase.Columns("EmpleadoTurnoMod_LimiteInferior")
            Me.columnEmpleadoTurnoMod_LimiteSuperior = MyBase.Columns("EmpleadoTurnoMod_LimiteSuperior")
            Me.columnEmpleadoTurnoMod_LunesTarde_Inicio = MyBase.Columns("EmpleadoTurnoMod_LunesTarde_Inicio")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEmpleadoID = New Global.System.Data.DataColumn("EmpleadoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoID)
            Me.columnTurnoID = New Global.System.Data.DataColumn("TurnoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnoID)
            Me.columnEmpleadoTurno_AsignavionFecha_Inicio = New Global.System.Data.DataColumn("EmpleadoTurno_AsignavionFecha_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurno_AsignavionFecha_Inicio)
            Me.columnEmpleadoTurno_AsignavionFecha_Fin = New Global.System.Data.DataColumn("EmpleadoTurno_AsignavionFecha_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurno_AsignavionFecha_Fin)
            Me.columnEmpleadoTurnoMod_Lunes_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Lunes_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Lunes_Inicio)
            Me.columnEmpleadoTurnoMod_Lunes_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Lunes_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Lunes_Fin)
            Me.columnEmpleadoTurnoMod_Martes_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Martes_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Martes_Inicio)
            Me.columnEmpleadoTurnoMod_Martes_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Martes_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Martes_Fin)
            Me.columnEmpleadoTurnoMod_Miercoles_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Miercoles_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Miercoles_Inicio)
            Me.columnEmpleadoTurnoMod_Miercoles_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Miercoles_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Miercoles_Fin)
            Me.columnEmpleadoTurnoMod_Jueves_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Jueves_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Jueves_Inicio)
            Me.columnEmpleadoTurnoMod_Jueves_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Jueves_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Jueves_Fin)
            Me.columnEmpleadoTurnoMod_Viernes_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Viernes_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Viernes_Inicio)
            Me.columnEmpleadoTurnoMod_Viernes_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Viernes_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Viernes_Fin)
            Me.columnEmpleadoTurnoMod_Sabado_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Sabado_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Sabado_Inicio)
            Me.columnEmpleadoTurnoMod_Sabado_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Sabado_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Sabado_Fin)
            Me.columnEmpleadoTurnoMod_Domingo_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Domingo_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Domingo_Inicio)
            Me.columnEmpleadoTurnoMod_Domingo_Fin = New Global.System.Data.DataColumn("EmpleadoTurnoMod_Domingo_Fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_Domingo_Fin)
            Me.columnEmpleadoTurnoMod_LimiteInferior = New Global.System.Data.DataColumn("EmpleadoTurnoMod_LimiteInferior", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_LimiteInferior)
            Me.columnEmpleadoTurnoMod_LimiteSuperior = New Global.System.Data.DataColumn("EmpleadoTurnoMod_LimiteSuperior", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_LimiteSuperior)
            Me.columnEmpleadoTurnoMod_LunesTarde_Inicio = New Global.System.Data.DataColumn("EmpleadoTurnoMod_LunesTarde_Inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoTurnoMod_LunesTarde_Inicio)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpleadoTurnosRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpleadoTurnosRow)
        End Function
    End Class
    
    Partial Public NotInheritable Class ShiftRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._shiftsTable = CType(Me.Table,RRHH_TurnosDataTable)
        End Sub
    End Class
    
End Class
End Namespace
