Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ApplicantsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RH_DS = New ElraDor.HumanResourcesDataSet()
        Me.RRHHAspirantesEmpleoBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDAspirante = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoPaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoMaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodigoPostal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIMSS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaNacimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCURP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSexo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLugarNacimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNacionalidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViveCon = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoCivil = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLicenciaManejo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPadeceEnfermedad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstatura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPeso = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPasatiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMetaVida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDVacante = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefonoFijo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefonoCelular = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaso_EstadoSalud = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaso_Deporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaso_Club = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaso_Pasatiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaso_Metavida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Padre_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Padre_Vive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Padre_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Padre_Domicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Madre_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Madre_Vive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Madre_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Madre_Domicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Conyuge_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Conyuge_Vive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Conyuge_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Conyuge_Domicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo1_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo1_Vive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo1_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo1_Domicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo2_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo2_Vive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo2_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFam_Hijo2_Domicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Primaria_Escuela = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Primaria_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Primaria_Desde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Primaria_Hasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Primaria_Documento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Secundaria_Escuela = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Secundaria_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Secundaria_Desde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Secundaria_Hasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Secundaria_Documento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Preparatoria_Escuela = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Preparatoria_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Preparatoria_Desde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Preparatoria_Hasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Preparatoria_Documento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Carrera_Escuela = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Carrera_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Carrera_Desde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Carrera_Hasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Carrera_Documento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Carrera_Titulo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Otro_Escuela = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Otro_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Otro_Desde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Otro_Hasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Otro_Documento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_OtrosEstudios = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCono_Idioma = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCono_FuncionesOficina = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCono_PaquetesComputo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Tiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Empresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Puesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Sueldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_MotivoSeparacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_Jefe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior1_PuestoJefe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Tiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Empresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Puesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Sueldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_MotivoSeparacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_Jefe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior2_PuestoJefe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Tiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Empresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Puesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Sueldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_MotivoSeparacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_Jefe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpleoAnterior3_PuestoJefe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia1_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia1_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia1_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia1_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia1_Tiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia2_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia2_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia2_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia2_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia2_Tiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia3_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia3_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia3_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia3_Ocupacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia3_Tiempo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_ComoEntero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_Automovil = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_AutoMarca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_AutoModelo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_ParienteTrabajaNosotros = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_Deudas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_DeudasMonto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_IngresoExtra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_CasaPropia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_Renta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_RentaMonto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_PuedeViajar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGeneral_FechaIniciarTrabajar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_PersonasDependen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_PersonasVivenEnCasa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_MontoGastosMensuales = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_AlguienAyudaGastos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_AyudaAportacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_Fumas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_FumarFrecuencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_Beber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_BeberFrecuencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_AccidenteAnterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_AccidenteDescripcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_EnfermedadCronica = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_EnfermedadCronicaDescripcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_Tatuaje = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_TatuajeLugar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_Alergia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_AlergiaDescripcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDaec_Religion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_TelefonoFijo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_TelefonoCelular = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_Direccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_Nombre1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_TelefonoFijo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_TelefonoCelular1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_Direccion1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_Nombre2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_TelefonoFijo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_TelefonoCelular2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmer_Direccion2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomicilio_Cruzamiento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomicilio_Cruzamiento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomicilio_Numero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStatusAspirante = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomicilio_Ciudad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Diplomado_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Diplomado_Duracion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAca_Diplomado_Institucion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.colFechaAlta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFileCredencial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFileCurriculum = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFileFoto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RRHHVacantesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.categoryGeneral = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowViveCon = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEstadoCivil = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowLicenciaManejo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPadeceEnfermedad = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEstatura = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPeso = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPasatiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMetaVida = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaso_EstadoSalud = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaso_Deporte = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaso_Club = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category6 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.category10 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowReferencia1_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia1_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia1_Telefono = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia1_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia1_Tiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category11 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowReferencia2_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia2_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia2_Telefono = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia2_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia2_Tiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category12 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowReferencia3_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia3_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia3_Telefono = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia3_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReferencia3_Tiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category7 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowDaec_PersonasDependen = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_PersonasVivenEnCasa = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_MontoGastosMensuales = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_AlguienAyudaGastos = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_AyudaAportacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_Fumas = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_FumarFrecuencia = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_Beber = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_BeberFrecuencia = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_AccidenteAnterior = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_AccidenteDescripcion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_EnfermedadCronica = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_EnfermedadCronicaDescripcion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_Tatuaje = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_TatuajeLugar = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_Alergia = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_AlergiaDescripcion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDaec_Religion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_ParienteTrabajaNosotros = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_Deudas = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_DeudasMonto = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_IngresoExtra = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_CasaPropia = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_Renta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_RentaMonto = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_PuedeViajar = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category9 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowGeneral_Automovil = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_AutoMarca = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGeneral_AutoModelo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category5 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowDomicilio_Cruzamiento1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDomicilio_Cruzamiento2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDomicilio_Numero = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDomicilio_Ciudad = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryAcadémico = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.categoryPrimaria = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowAca_Primaria_Escuela = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Primaria_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Primaria_Desde = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Primaria_Hasta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Primaria_Documento = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryPreparatoria = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowAca_Preparatoria_Escuela = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Preparatoria_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Preparatoria_Desde = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Preparatoria_Hasta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Preparatoria_Documento = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryCarrera = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowAca_Carrera_Escuela = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Carrera_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Carrera_Desde = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Carrera_Hasta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Carrera_Documento = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Carrera_Titulo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categorySecundaria = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowAca_Secundaria_Escuela = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Secundaria_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Secundaria_Desde = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Secundaria_Hasta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Secundaria_Documento = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryPosgrado = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowAca_Otro_Escuela = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Otro_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Otro_Desde = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Otro_Hasta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Otro_Documento = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_OtrosEstudios = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category8 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowAca_Diplomado_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Diplomado_Duracion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAca_Diplomado_Institucion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryConocimientos = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCono_Idioma = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCono_FuncionesOficina = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCono_PaquetesComputo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.categoryPadre = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowFam_Padre_Vive = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Padre_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Padre_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Padre_Domicilio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryMadre = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowFam_Madre_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Madre_Vive = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Madre_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Madre_Domicilio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryConyuge = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowFam_Conyuge_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Conyuge_Vive = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Conyuge_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Conyuge_Domicilio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.CategoryChild1 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowFam_Hijo1_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo1_Vive = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo1_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo1_Domicilio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.CategoryChild2 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowFam_Hijo2_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo2_Vive = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo2_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo2_Domicilio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryEmpleo_Anterior = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.categoryEmpleo_1 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowEmpleoAnterior1_Tiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_Empresa = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_Telefono = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_Puesto = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_Sueldo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_MotivoSeparacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_Jefe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior1_PuestoJefe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryEmpleo_2 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowEmpleoAnterior2_Tiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_Empresa = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_Telefono = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_Puesto = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_Sueldo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_MotivoSeparacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_Jefe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior2_PuestoJefe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryEmpleo_3 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowEmpleoAnterior3_Tiempo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_Empresa = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_Telefono = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_Puesto = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_Sueldo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_MotivoSeparacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_Jefe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmpleoAnterior3_PuestoJefe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category1 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.category2 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowEmer_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_TelefonoFijo = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_TelefonoCelular = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_Direccion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category3 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowEmer_Nombre1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_TelefonoFijo1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_TelefonoCelular1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_Direccion1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.category4 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowEmer_Nombre2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_TelefonoFijo2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_TelefonoCelular2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEmer_Direccion2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SuspendLayout()
        '
        'RH_DS
        '
        Me.RH_DS.DataSetName = "HumanResourcesDataSet"
        Me.RH_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RRHHAspirantesEmpleoBindingSource
        '
        Me.RRHHAspirantesEmpleoBindingSource.DataMember = "RRHH_AspirantesEmpleo"
        Me.RRHHAspirantesEmpleoBindingSource.DataSource = Me.RH_DS
        '
        'RRHHVacantesBindingSource
        '
        Me.RRHHVacantesBindingSource.DataMember = "RRHH_Vacantes"
        Me.RRHHVacantesBindingSource.DataSource = Me.RH_DS
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemComboBox1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RRHHAspirantesEmpleoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDAspirante, Me.colNombre, Me.colApellidoPaterno, Me.colApellidoMaterno, Me.colDomicilio, Me.colColonia, Me.colEstado, Me.colCodigoPostal, Me.colRFC, Me.colIMSS, Me.colFechaNacimiento, Me.colCURP, Me.colEmail, Me.colSexo, Me.colLugarNacimiento, Me.colNacionalidad, Me.colViveCon, Me.colEstadoCivil, Me.colLicenciaManejo, Me.colPadeceEnfermedad, Me.colEstatura, Me.colPeso, Me.colPasatiempo, Me.colMetaVida, Me.colIDVacante, Me.colTelefonoFijo, Me.colTelefonoCelular, Me.colDaso_EstadoSalud, Me.colDaso_Deporte, Me.colDaso_Club, Me.colDaso_Pasatiempo, Me.colDaso_Metavida, Me.colFam_Padre_Nombre, Me.colFam_Padre_Vive, Me.colFam_Padre_Ocupacion, Me.colFam_Padre_Domicilio, Me.colFam_Madre_Nombre, Me.colFam_Madre_Vive, Me.colFam_Madre_Ocupacion, Me.colFam_Madre_Domicilio, Me.colFam_Conyuge_Nombre, Me.colFam_Conyuge_Vive, Me.colFam_Conyuge_Ocupacion, Me.colFam_Conyuge_Domicilio, Me.colFam_Hijo1_Nombre, Me.colFam_Hijo1_Vive, Me.colFam_Hijo1_Ocupacion, Me.colFam_Hijo1_Domicilio, Me.colFam_Hijo2_Nombre, Me.colFam_Hijo2_Vive, Me.colFam_Hijo2_Ocupacion, Me.colFam_Hijo2_Domicilio, Me.colAca_Primaria_Escuela, Me.colAca_Primaria_Direccion, Me.colAca_Primaria_Desde, Me.colAca_Primaria_Hasta, Me.colAca_Primaria_Documento, Me.colAca_Secundaria_Escuela, Me.colAca_Secundaria_Direccion, Me.colAca_Secundaria_Desde, Me.colAca_Secundaria_Hasta, Me.colAca_Secundaria_Documento, Me.colAca_Preparatoria_Escuela, Me.colAca_Preparatoria_Direccion, Me.colAca_Preparatoria_Desde, Me.colAca_Preparatoria_Hasta, Me.colAca_Preparatoria_Documento, Me.colAca_Carrera_Escuela, Me.colAca_Carrera_Direccion, Me.colAca_Carrera_Desde, Me.colAca_Carrera_Hasta, Me.colAca_Carrera_Documento, Me.colAca_Carrera_Titulo, Me.colAca_Otro_Escuela, Me.colAca_Otro_Direccion, Me.colAca_Otro_Desde, Me.colAca_Otro_Hasta, Me.colAca_Otro_Documento, Me.colAca_OtrosEstudios, Me.colCono_Idioma, Me.colCono_FuncionesOficina, Me.colCono_PaquetesComputo, Me.colEmpleoAnterior1_Tiempo, Me.colEmpleoAnterior1_Empresa, Me.colEmpleoAnterior1_Direccion, Me.colEmpleoAnterior1_Telefono, Me.colEmpleoAnterior1_Puesto, Me.colEmpleoAnterior1_Sueldo, Me.colEmpleoAnterior1_MotivoSeparacion, Me.colEmpleoAnterior1_Jefe, Me.colEmpleoAnterior1_PuestoJefe, Me.colEmpleoAnterior2_Tiempo, Me.colEmpleoAnterior2_Empresa, Me.colEmpleoAnterior2_Direccion, Me.colEmpleoAnterior2_Telefono, Me.colEmpleoAnterior2_Puesto, Me.colEmpleoAnterior2_Sueldo, Me.colEmpleoAnterior2_MotivoSeparacion, Me.colEmpleoAnterior2_Jefe, Me.colEmpleoAnterior2_PuestoJefe, Me.colEmpleoAnterior3_Tiempo, Me.colEmpleoAnterior3_Empresa, Me.colEmpleoAnterior3_Direccion, Me.colEmpleoAnterior3_Telefono, Me.colEmpleoAnterior3_Puesto, Me.colEmpleoAnterior3_Sueldo, Me.colEmpleoAnterior3_MotivoSeparacion, Me.colEmpleoAnterior3_Jefe, Me.colEmpleoAnterior3_PuestoJefe, Me.colReferencia1_Nombre, Me.colReferencia1_Direccion, Me.colReferencia1_Telefono, Me.colReferencia1_Ocupacion, Me.colReferencia1_Tiempo, Me.colReferencia2_Nombre, Me.colReferencia2_Direccion, Me.colReferencia2_Telefono, Me.colReferencia2_Ocupacion, Me.colReferencia2_Tiempo, Me.colReferencia3_Nombre, Me.colReferencia3_Direccion, Me.colReferencia3_Telefono, Me.colReferencia3_Ocupacion, Me.colReferencia3_Tiempo, Me.colGeneral_ComoEntero, Me.colGeneral_Automovil, Me.colGeneral_AutoMarca, Me.colGeneral_AutoModelo, Me.colGeneral_ParienteTrabajaNosotros, Me.colGeneral_Deudas, Me.colGeneral_DeudasMonto, Me.colGeneral_IngresoExtra, Me.colGeneral_CasaPropia, Me.colGeneral_Renta, Me.colGeneral_RentaMonto, Me.colGeneral_PuedeViajar, Me.colGeneral_FechaIniciarTrabajar, Me.colDaec_PersonasDependen, Me.colDaec_PersonasVivenEnCasa, Me.colDaec_MontoGastosMensuales, Me.colDaec_AlguienAyudaGastos, Me.colDaec_AyudaAportacion, Me.colDaec_Fumas, Me.colDaec_FumarFrecuencia, Me.colDaec_Beber, Me.colDaec_BeberFrecuencia, Me.colDaec_AccidenteAnterior, Me.colDaec_AccidenteDescripcion, Me.colDaec_EnfermedadCronica, Me.colDaec_EnfermedadCronicaDescripcion, Me.colDaec_Tatuaje, Me.colDaec_TatuajeLugar, Me.colDaec_Alergia, Me.colDaec_AlergiaDescripcion, Me.colDaec_Religion, Me.colEmer_Nombre, Me.colEmer_TelefonoFijo, Me.colEmer_TelefonoCelular, Me.colEmer_Direccion, Me.colEmer_Nombre1, Me.colEmer_TelefonoFijo1, Me.colEmer_TelefonoCelular1, Me.colEmer_Direccion1, Me.colEmer_Nombre2, Me.colEmer_TelefonoFijo2, Me.colEmer_TelefonoCelular2, Me.colEmer_Direccion2, Me.colDomicilio_Cruzamiento1, Me.colDomicilio_Cruzamiento2, Me.colDomicilio_Numero, Me.colStatusAspirante, Me.colDomicilio_Ciudad, Me.colAca_Diplomado_Nombre, Me.colAca_Diplomado_Duracion, Me.colAca_Diplomado_Institucion, Me.colFechaAlta, Me.colFileCredencial, Me.colFileCurriculum, Me.colFileFoto})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDAspirante.FieldName = "IDAspirante"
        Me.colIDAspirante.VisibleIndex = 0
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.VisibleIndex = 1
        Me.colApellidoPaterno.FieldName = "ApellidoPaterno"
        Me.colApellidoPaterno.VisibleIndex = 2
        Me.colApellidoMaterno.FieldName = "ApellidoMaterno"
        Me.colApellidoMaterno.VisibleIndex = 3
        Me.colDomicilio.FieldName = "Domicilio"
        Me.colDomicilio.VisibleIndex = 4
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.VisibleIndex = 5
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 6
        Me.colCodigoPostal.FieldName = "CodigoPostal"
        Me.colCodigoPostal.VisibleIndex = 7
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.VisibleIndex = 8
        Me.colIMSS.FieldName = "IMSS"
        Me.colIMSS.VisibleIndex = 9
        Me.colFechaNacimiento.FieldName = "FechaNacimiento"
        Me.colFechaNacimiento.VisibleIndex = 10
        Me.colCURP.FieldName = "CURP"
        Me.colCURP.VisibleIndex = 11
        Me.colEmail.FieldName = "Email"
        Me.colEmail.VisibleIndex = 12
        Me.colSexo.FieldName = "Sexo"
        Me.colSexo.VisibleIndex = 13
        Me.colLugarNacimiento.FieldName = "LugarNacimiento"
        Me.colLugarNacimiento.VisibleIndex = 14
        Me.colNacionalidad.FieldName = "Nacionalidad"
        Me.colNacionalidad.VisibleIndex = 15
        Me.colViveCon.FieldName = "ViveCon"
        Me.colViveCon.VisibleIndex = 16
        Me.colEstadoCivil.FieldName = "EstadoCivil"
        Me.colEstadoCivil.VisibleIndex = 17
        Me.colLicenciaManejo.FieldName = "LicenciaManejo"
        Me.colLicenciaManejo.VisibleIndex = 18
        Me.colPadeceEnfermedad.FieldName = "PadeceEnfermedad"
        Me.colPadeceEnfermedad.VisibleIndex = 19
        Me.colEstatura.FieldName = "Estatura"
        Me.colEstatura.VisibleIndex = 20
        Me.colPeso.FieldName = "Peso"
        Me.colPeso.VisibleIndex = 21
        Me.colPasatiempo.FieldName = "Pasatiempo"
        Me.colPasatiempo.VisibleIndex = 22
        Me.colMetaVida.FieldName = "MetaVida"
        Me.colMetaVida.VisibleIndex = 23
        Me.colIDVacante.FieldName = "IDVacante"
        Me.colIDVacante.VisibleIndex = 24
        Me.colTelefonoFijo.FieldName = "TelefonoFijo"
        Me.colTelefonoFijo.VisibleIndex = 25
        Me.colTelefonoCelular.FieldName = "TelefonoCelular"
        Me.colTelefonoCelular.VisibleIndex = 26
        Me.colDaso_EstadoSalud.FieldName = "Daso_EstadoSalud"
        Me.colDaso_EstadoSalud.VisibleIndex = 27
        Me.colDaso_Deporte.FieldName = "Daso_Deporte"
        Me.colDaso_Deporte.VisibleIndex = 28
        Me.colDaso_Club.FieldName = "Daso_Club"
        Me.colDaso_Club.VisibleIndex = 29
        Me.colDaso_Pasatiempo.FieldName = "Daso_Pasatiempo"
        Me.colDaso_Pasatiempo.VisibleIndex = 30
        Me.colDaso_Metavida.FieldName = "Daso_Metavida"
        Me.colDaso_Metavida.VisibleIndex = 31
        Me.colFam_Padre_Nombre.FieldName = "Fam_Padre_Nombre"
        Me.colFam_Padre_Nombre.VisibleIndex = 32
        Me.colFam_Padre_Vive.FieldName = "Fam_Padre_Vive"
        Me.colFam_Padre_Vive.VisibleIndex = 33
        Me.colFam_Padre_Ocupacion.FieldName = "Fam_Padre_Ocupacion"
        Me.colFam_Padre_Ocupacion.VisibleIndex = 34
        Me.colFam_Padre_Domicilio.FieldName = "Fam_Padre_Domicilio"
        Me.colFam_Padre_Domicilio.VisibleIndex = 35
        Me.colFam_Madre_Nombre.FieldName = "Fam_Madre_Nombre"
        Me.colFam_Madre_Nombre.VisibleIndex = 36
        Me.colFam_Madre_Vive.FieldName = "Fam_Madre_Vive"
        Me.colFam_Madre_Vive.VisibleIndex = 37
        Me.colFam_Madre_Ocupacion.FieldName = "Fam_Madre_Ocupacion"
        Me.colFam_Madre_Ocupacion.VisibleIndex = 38
        Me.colFam_Madre_Domicilio.FieldName = "Fam_Madre_Domicilio"
        Me.colFam_Madre_Domicilio.VisibleIndex = 39
        Me.colFam_Conyuge_Nombre.FieldName = "Fam_Conyuge_Nombre"
        Me.colFam_Conyuge_Nombre.VisibleIndex = 40
        Me.colFam_Conyuge_Vive.FieldName = "Fam_Conyuge_Vive"
        Me.colFam_Conyuge_Vive.VisibleIndex = 41
        Me.colFam_Conyuge_Ocupacion.FieldName = "Fam_Conyuge_Ocupacion"
        Me.colFam_Conyuge_Ocupacion.VisibleIndex = 42
        Me.colFam_Conyuge_Domicilio.FieldName = "Fam_Conyuge_Domicilio"
        Me.colFam_Conyuge_Domicilio.VisibleIndex = 43
        Me.colFam_Hijo1_Nombre.FieldName = "Fam_Hijo1_Nombre"
        Me.colFam_Hijo1_Nombre.VisibleIndex = 44
        Me.colFam_Hijo1_Vive.FieldName = "Fam_Hijo1_Vive"
        Me.colFam_Hijo1_Vive.VisibleIndex = 45
        Me.colFam_Hijo1_Ocupacion.FieldName = "Fam_Hijo1_Ocupacion"
        Me.colFam_Hijo1_Ocupacion.VisibleIndex = 46
        Me.colFam_Hijo1_Domicilio.FieldName = "Fam_Hijo1_Domicilio"
        Me.colFam_Hijo1_Domicilio.VisibleIndex = 47
        Me.colFam_Hijo2_Nombre.FieldName = "Fam_Hijo2_Nombre"
        Me.colFam_Hijo2_Nombre.VisibleIndex = 48
        Me.colFam_Hijo2_Vive.FieldName = "Fam_Hijo2_Vive"
        Me.colFam_Hijo2_Vive.VisibleIndex = 49
        Me.colFam_Hijo2_Ocupacion.FieldName = "Fam_Hijo2_Ocupacion"
        Me.colFam_Hijo2_Ocupacion.VisibleIndex = 50
        Me.colFam_Hijo2_Domicilio.FieldName = "Fam_Hijo2_Domicilio"
        Me.colFam_Hijo2_Domicilio.VisibleIndex = 51
        Me.colAca_Primaria_Escuela.FieldName = "Aca_Primaria_Escuela"
        Me.colAca_Primaria_Escuela.VisibleIndex = 52
        Me.colAca_Primaria_Direccion.FieldName = "Aca_Primaria_Direccion"
        Me.colAca_Primaria_Direccion.VisibleIndex = 53
        Me.colAca_Primaria_Desde.FieldName = "Aca_Primaria_Desde"
        Me.colAca_Primaria_Desde.VisibleIndex = 54
        Me.colAca_Primaria_Hasta.FieldName = "Aca_Primaria_Hasta"
        Me.colAca_Primaria_Hasta.VisibleIndex = 55
        Me.colAca_Primaria_Documento.FieldName = "Aca_Primaria_Documento"
        Me.colAca_Primaria_Documento.VisibleIndex = 56
        Me.colAca_Secundaria_Escuela.FieldName = "Aca_Secundaria_Escuela"
        Me.colAca_Secundaria_Escuela.VisibleIndex = 57
        Me.colAca_Secundaria_Direccion.FieldName = "Aca_Secundaria_Direccion"
        Me.colAca_Secundaria_Direccion.VisibleIndex = 58
        Me.colAca_Secundaria_Desde.FieldName = "Aca_Secundaria_Desde"
        Me.colAca_Secundaria_Desde.VisibleIndex = 59
        Me.colAca_Secundaria_Hasta.FieldName = "Aca_Secundaria_Hasta"
        Me.colAca_Secundaria_Hasta.VisibleIndex = 60
        Me.colAca_Secundaria_Documento.FieldName = "Aca_Secundaria_Documento"
        Me.colAca_Secundaria_Documento.VisibleIndex = 61
        Me.colAca_Preparatoria_Escuela.FieldName = "Aca_Preparatoria_Escuela"
        Me.colAca_Preparatoria_Escuela.VisibleIndex = 62
        Me.colAca_Preparatoria_Direccion.FieldName = "Aca_Preparatoria_Direccion"
        Me.colAca_Preparatoria_Direccion.VisibleIndex = 63
        Me.colAca_Preparatoria_Desde.FieldName = "Aca_Preparatoria_Desde"
        Me.colAca_Preparatoria_Desde.VisibleIndex = 64
        Me.colAca_Preparatoria_Hasta.FieldName = "Aca_Preparatoria_Hasta"
        Me.colAca_Preparatoria_Hasta.VisibleIndex = 65
        Me.colAca_Preparatoria_Documento.FieldName = "Aca_Preparatoria_Documento"
        Me.colAca_Preparatoria_Documento.VisibleIndex = 66
        Me.colAca_Carrera_Escuela.FieldName = "Aca_Carrera_Escuela"
        Me.colAca_Carrera_Escuela.VisibleIndex = 67
        Me.colAca_Carrera_Direccion.FieldName = "Aca_Carrera_Direccion"
        Me.colAca_Carrera_Direccion.VisibleIndex = 68
        Me.colAca_Carrera_Desde.FieldName = "Aca_Carrera_Desde"
        Me.colAca_Carrera_Desde.VisibleIndex = 69
        Me.colAca_Carrera_Hasta.FieldName = "Aca_Carrera_Hasta"
        Me.colAca_Carrera_Hasta.VisibleIndex = 70
        Me.colAca_Carrera_Documento.FieldName = "Aca_Carrera_Documento"
        Me.colAca_Carrera_Documento.VisibleIndex = 71
        Me.colAca_Carrera_Titulo.FieldName = "Aca_Carrera_Titulo"
        Me.colAca_Carrera_Titulo.VisibleIndex = 72
        Me.colAca_Otro_Escuela.FieldName = "Aca_Otro_Escuela"
        Me.colAca_Otro_Escuela.VisibleIndex = 73
        Me.colAca_Otro_Direccion.FieldName = "Aca_Otro_Direccion"
        Me.colAca_Otro_Direccion.VisibleIndex = 74
        Me.colAca_Otro_Desde.FieldName = "Aca_Otro_Desde"
        Me.colAca_Otro_Desde.VisibleIndex = 75
        Me.colAca_Otro_Hasta.FieldName = "Aca_Otro_Hasta"
        Me.colAca_Otro_Hasta.VisibleIndex = 76
        Me.colAca_Otro_Documento.FieldName = "Aca_Otro_Documento"
        Me.colAca_Otro_Documento.VisibleIndex = 77
        Me.colAca_OtrosEstudios.FieldName = "Aca_OtrosEstudios"
        Me.colAca_OtrosEstudios.VisibleIndex = 78
        Me.colCono_Idioma.FieldName = "Cono_Idioma"
        Me.colCono_Idioma.VisibleIndex = 79
        Me.colCono_FuncionesOficina.FieldName = "Cono_FuncionesOficina"
        Me.colCono_FuncionesOficina.VisibleIndex = 80
        Me.colCono_PaquetesComputo.FieldName = "Cono_PaquetesComputo"
        Me.colCono_PaquetesComputo.VisibleIndex = 81
        Me.colEmpleoAnterior1_Tiempo.FieldName = "EmpleoAnterior1_Tiempo"
        Me.colEmpleoAnterior1_Tiempo.VisibleIndex = 82
        Me.colEmpleoAnterior1_Empresa.FieldName = "EmpleoAnterior1_Empresa"
        Me.colEmpleoAnterior1_Empresa.VisibleIndex = 83
        Me.colEmpleoAnterior1_Direccion.FieldName = "EmpleoAnterior1_Direccion"
        Me.colEmpleoAnterior1_Direccion.VisibleIndex = 84
        Me.colEmpleoAnterior1_Telefono.FieldName = "EmpleoAnterior1_Telefono"
        Me.colEmpleoAnterior1_Telefono.VisibleIndex = 85
        Me.colEmpleoAnterior1_Puesto.FieldName = "EmpleoAnterior1_Puesto"
        Me.colEmpleoAnterior1_Puesto.VisibleIndex = 86
        Me.colEmpleoAnterior1_Sueldo.FieldName = "EmpleoAnterior1_Sueldo"
        Me.colEmpleoAnterior1_Sueldo.VisibleIndex = 87
        Me.colEmpleoAnterior1_MotivoSeparacion.FieldName = "EmpleoAnterior1_MotivoSeparacion"
        Me.colEmpleoAnterior1_MotivoSeparacion.VisibleIndex = 88
        Me.colEmpleoAnterior1_Jefe.FieldName = "EmpleoAnterior1_Jefe"
        Me.colEmpleoAnterior1_Jefe.VisibleIndex = 89
        Me.colEmpleoAnterior1_PuestoJefe.FieldName = "EmpleoAnterior1_PuestoJefe"
        Me.colEmpleoAnterior1_PuestoJefe.VisibleIndex = 90
        Me.colEmpleoAnterior2_Tiempo.FieldName = "EmpleoAnterior2_Tiempo"
        Me.colEmpleoAnterior2_Tiempo.VisibleIndex = 91
        Me.colEmpleoAnterior2_Empresa.FieldName = "EmpleoAnterior2_Empresa"
        Me.colEmpleoAnterior2_Empresa.VisibleIndex = 92
        Me.colEmpleoAnterior2_Direccion.FieldName = "EmpleoAnterior2_Direccion"
        Me.colEmpleoAnterior2_Direccion.VisibleIndex = 93
        Me.colEmpleoAnterior2_Telefono.FieldName = "EmpleoAnterior2_Telefono"
        Me.colEmpleoAnterior2_Telefono.VisibleIndex = 94
        Me.colEmpleoAnterior2_Puesto.FieldName = "EmpleoAnterior2_Puesto"
        Me.colEmpleoAnterior2_Puesto.VisibleIndex = 95
        Me.colEmpleoAnterior2_Sueldo.FieldName = "EmpleoAnterior2_Sueldo"
        Me.colEmpleoAnterior2_Sueldo.VisibleIndex = 96
        Me.colEmpleoAnterior2_MotivoSeparacion.FieldName = "EmpleoAnterior2_MotivoSeparacion"
        Me.colEmpleoAnterior2_MotivoSeparacion.VisibleIndex = 97
        Me.colEmpleoAnterior2_Jefe.FieldName = "EmpleoAnterior2_Jefe"
        Me.colEmpleoAnterior2_Jefe.VisibleIndex = 98
        Me.colEmpleoAnterior2_PuestoJefe.FieldName = "EmpleoAnterior2_PuestoJefe"
        Me.colEmpleoAnterior2_PuestoJefe.VisibleIndex = 99
        Me.colEmpleoAnterior3_Tiempo.FieldName = "EmpleoAnterior3_Tiempo"
        Me.colEmpleoAnterior3_Tiempo.VisibleIndex = 100
        Me.colEmpleoAnterior3_Empresa.FieldName = "EmpleoAnterior3_Empresa"
        Me.colEmpleoAnterior3_Empresa.VisibleIndex = 101
        Me.colEmpleoAnterior3_Direccion.FieldName = "EmpleoAnterior3_Direccion"
        Me.colEmpleoAnterior3_Direccion.VisibleIndex = 102
        Me.colEmpleoAnterior3_Telefono.FieldName = "EmpleoAnterior3_Telefono"
        Me.colEmpleoAnterior3_Telefono.VisibleIndex = 103
        Me.colEmpleoAnterior3_Puesto.FieldName = "EmpleoAnterior3_Puesto"
        Me.colEmpleoAnterior3_Puesto.VisibleIndex = 104
        Me.colEmpleoAnterior3_Sueldo.FieldName = "EmpleoAnterior3_Sueldo"
        Me.colEmpleoAnterior3_Sueldo.VisibleIndex = 105
        Me.colEmpleoAnterior3_MotivoSeparacion.FieldName = "EmpleoAnterior3_MotivoSeparacion"
        Me.colEmpleoAnterior3_MotivoSeparacion.VisibleIndex = 106
        Me.colEmpleoAnterior3_Jefe.FieldName = "EmpleoAnterior3_Jefe"
        Me.colEmpleoAnterior3_Jefe.VisibleIndex = 107
        Me.colEmpleoAnterior3_PuestoJefe.FieldName = "EmpleoAnterior3_PuestoJefe"
        Me.colEmpleoAnterior3_PuestoJefe.VisibleIndex = 108
        Me.colReferencia1_Nombre.FieldName = "Referencia1_Nombre"
        Me.colReferencia1_Nombre.VisibleIndex = 109
        Me.colReferencia1_Direccion.FieldName = "Referencia1_Direccion"
        Me.colReferencia1_Direccion.VisibleIndex = 110
        Me.colReferencia1_Telefono.FieldName = "Referencia1_Telefono"
        Me.colReferencia1_Telefono.VisibleIndex = 111
        Me.colReferencia1_Ocupacion.FieldName = "Referencia1_Ocupacion"
        Me.colReferencia1_Ocupacion.VisibleIndex = 112
        Me.colReferencia1_Tiempo.FieldName = "Referencia1_Tiempo"
        Me.colReferencia1_Tiempo.VisibleIndex = 113
        Me.colReferencia2_Nombre.FieldName = "Referencia2_Nombre"
        Me.colReferencia2_Nombre.VisibleIndex = 114
        Me.colReferencia2_Direccion.FieldName = "Referencia2_Direccion"
        Me.colReferencia2_Direccion.VisibleIndex = 115
        Me.colReferencia2_Telefono.FieldName = "Referencia2_Telefono"
        Me.colReferencia2_Telefono.VisibleIndex = 116
        Me.colReferencia2_Ocupacion.FieldName = "Referencia2_Ocupacion"
        Me.colReferencia2_Ocupacion.VisibleIndex = 117
        Me.colReferencia2_Tiempo.FieldName = "Referencia2_Tiempo"
        Me.colReferencia2_Tiempo.VisibleIndex = 118
        Me.colReferencia3_Nombre.FieldName = "Referencia3_Nombre"
        Me.colReferencia3_Nombre.VisibleIndex = 119
        Me.colReferencia3_Direccion.FieldName = "Referencia3_Direccion"
        Me.colReferencia3_Direccion.VisibleIndex = 120
        Me.colReferencia3_Telefono.FieldName = "Referencia3_Telefono"
        Me.colReferencia3_Telefono.VisibleIndex = 121
        Me.colReferencia3_Ocupacion.FieldName = "Referencia3_Ocupacion"
        Me.colReferencia3_Ocupacion.VisibleIndex = 122
        Me.colReferencia3_Tiempo.FieldName = "Referencia3_Tiempo"
        Me.colReferencia3_Tiempo.VisibleIndex = 123
        Me.colGeneral_ComoEntero.FieldName = "General_ComoEntero"
        Me.colGeneral_ComoEntero.VisibleIndex = 124
        Me.colGeneral_Automovil.FieldName = "General_Automovil"
        Me.colGeneral_Automovil.VisibleIndex = 125
        Me.colGeneral_AutoMarca.FieldName = "General_AutoMarca"
        Me.colGeneral_AutoMarca.VisibleIndex = 126
        Me.colGeneral_AutoModelo.FieldName = "General_AutoModelo"
        Me.colGeneral_AutoModelo.VisibleIndex = 127
        Me.colGeneral_ParienteTrabajaNosotros.FieldName = "General_ParienteTrabajaNosotros"
        Me.colGeneral_ParienteTrabajaNosotros.VisibleIndex = 128
        Me.colGeneral_Deudas.FieldName = "General_Deudas"
        Me.colGeneral_Deudas.VisibleIndex = 129
        Me.colGeneral_DeudasMonto.FieldName = "General_DeudasMonto"
        Me.colGeneral_DeudasMonto.VisibleIndex = 130
        Me.colGeneral_IngresoExtra.FieldName = "General_IngresoExtra"
        Me.colGeneral_IngresoExtra.VisibleIndex = 131
        Me.colGeneral_CasaPropia.FieldName = "General_CasaPropia"
        Me.colGeneral_CasaPropia.VisibleIndex = 132
        Me.colGeneral_Renta.FieldName = "General_Renta"
        Me.colGeneral_Renta.VisibleIndex = 133
        Me.colGeneral_RentaMonto.FieldName = "General_RentaMonto"
        Me.colGeneral_RentaMonto.VisibleIndex = 134
        Me.colGeneral_PuedeViajar.FieldName = "General_PuedeViajar"
        Me.colGeneral_PuedeViajar.VisibleIndex = 135
        Me.colGeneral_FechaIniciarTrabajar.FieldName = "General_FechaIniciarTrabajar"
        Me.colGeneral_FechaIniciarTrabajar.VisibleIndex = 136
        Me.colDaec_PersonasDependen.FieldName = "Daec_PersonasDependen"
        Me.colDaec_PersonasDependen.VisibleIndex = 137
        Me.colDaec_PersonasVivenEnCasa.FieldName = "Daec_PersonasVivenEnCasa"
        Me.colDaec_PersonasVivenEnCasa.VisibleIndex = 138
        Me.colDaec_MontoGastosMensuales.FieldName = "Daec_MontoGastosMensuales"
        Me.colDaec_MontoGastosMensuales.VisibleIndex = 139
        Me.colDaec_AlguienAyudaGastos.FieldName = "Daec_AlguienAyudaGastos"
        Me.colDaec_AlguienAyudaGastos.VisibleIndex = 140
        Me.colDaec_AyudaAportacion.FieldName = "Daec_AyudaAportacion"
        Me.colDaec_AyudaAportacion.VisibleIndex = 141
        Me.colDaec_Fumas.FieldName = "Daec_Fumas"
        Me.colDaec_Fumas.VisibleIndex = 142
        Me.colDaec_FumarFrecuencia.FieldName = "Daec_FumarFrecuencia"
        Me.colDaec_FumarFrecuencia.VisibleIndex = 143
        Me.colDaec_Beber.FieldName = "Daec_Beber"
        Me.colDaec_Beber.VisibleIndex = 144
        Me.colDaec_BeberFrecuencia.FieldName = "Daec_BeberFrecuencia"
        Me.colDaec_BeberFrecuencia.VisibleIndex = 145
        Me.colDaec_AccidenteAnterior.FieldName = "Daec_AccidenteAnterior"
        Me.colDaec_AccidenteAnterior.VisibleIndex = 146
        Me.colDaec_AccidenteDescripcion.FieldName = "Daec_AccidenteDescripcion"
        Me.colDaec_AccidenteDescripcion.VisibleIndex = 147
        Me.colDaec_EnfermedadCronica.FieldName = "Daec_EnfermedadCronica"
        Me.colDaec_EnfermedadCronica.VisibleIndex = 148
        Me.colDaec_EnfermedadCronicaDescripcion.FieldName = "Daec_EnfermedadCronicaDescripcion"
        Me.colDaec_EnfermedadCronicaDescripcion.VisibleIndex = 149
        Me.colDaec_Tatuaje.FieldName = "Daec_Tatuaje"
        Me.colDaec_Tatuaje.VisibleIndex = 150
        Me.colDaec_TatuajeLugar.FieldName = "Daec_TatuajeLugar"
        Me.colDaec_TatuajeLugar.VisibleIndex = 151
        Me.colDaec_Alergia.FieldName = "Daec_Alergia"
        Me.colDaec_Alergia.VisibleIndex = 152
        Me.colDaec_AlergiaDescripcion.FieldName = "Daec_AlergiaDescripcion"
        Me.colDaec_AlergiaDescripcion.VisibleIndex = 153
        Me.colDaec_Religion.FieldName = "Daec_Religion"
        Me.colDaec_Religion.VisibleIndex = 154
        Me.colEmer_Nombre.FieldName = "Emer_Nombre"
        Me.colEmer_Nombre.VisibleIndex = 155
        Me.colEmer_TelefonoFijo.FieldName = "Emer_TelefonoFijo"
        Me.colEmer_TelefonoFijo.VisibleIndex = 156
        Me.colEmer_TelefonoCelular.FieldName = "Emer_TelefonoCelular"
        Me.colEmer_TelefonoCelular.VisibleIndex = 157
        Me.colEmer_Direccion.FieldName = "Emer_Direccion"
        Me.colEmer_Direccion.VisibleIndex = 158
        Me.colEmer_Nombre1.FieldName = "Emer_Nombre1"
        Me.colEmer_Nombre1.VisibleIndex = 159
        Me.colEmer_TelefonoFijo1.FieldName = "Emer_TelefonoFijo1"
        Me.colEmer_TelefonoFijo1.VisibleIndex = 160
        Me.colEmer_TelefonoCelular1.FieldName = "Emer_TelefonoCelular1"
        Me.colEmer_TelefonoCelular1.VisibleIndex = 161
        Me.colEmer_Direccion1.FieldName = "Emer_Direccion1"
        Me.colEmer_Direccion1.VisibleIndex = 162
        Me.colEmer_Nombre2.FieldName = "Emer_Nombre2"
        Me.colEmer_Nombre2.VisibleIndex = 163
        Me.colEmer_TelefonoFijo2.FieldName = "Emer_TelefonoFijo2"
        Me.colEmer_TelefonoFijo2.VisibleIndex = 164
        Me.colEmer_TelefonoCelular2.FieldName = "Emer_TelefonoCelular2"
        Me.colEmer_TelefonoCelular2.VisibleIndex = 165
        Me.colEmer_Direccion2.FieldName = "Emer_Direccion2"
        Me.colEmer_Direccion2.VisibleIndex = 166
        Me.colDomicilio_Cruzamiento1.FieldName = "Domicilio_Cruzamiento1"
        Me.colDomicilio_Cruzamiento1.VisibleIndex = 167
        Me.colDomicilio_Cruzamiento2.FieldName = "Domicilio_Cruzamiento2"
        Me.colDomicilio_Cruzamiento2.VisibleIndex = 168
        Me.colDomicilio_Numero.FieldName = "Domicilio_Numero"
        Me.colDomicilio_Numero.VisibleIndex = 169
        Me.colStatusAspirante.FieldName = "StatusAspirante"
        Me.colStatusAspirante.VisibleIndex = 170
        Me.colDomicilio_Ciudad.FieldName = "Domicilio_Ciudad"
        Me.colDomicilio_Ciudad.VisibleIndex = 171
        Me.colAca_Diplomado_Nombre.FieldName = "Aca_Diplomado_Nombre"
        Me.colAca_Diplomado_Nombre.VisibleIndex = 172
        Me.colAca_Diplomado_Duracion.FieldName = "Aca_Diplomado_Duracion"
        Me.colAca_Diplomado_Duracion.VisibleIndex = 173
        Me.colAca_Diplomado_Institucion.FieldName = "Aca_Diplomado_Institucion"
        Me.colAca_Diplomado_Institucion.VisibleIndex = 174
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.VisibleIndex = 175
        Me.colFileCredencial.FieldName = "FileCredencial"
        Me.colFileCredencial.VisibleIndex = 176
        Me.colFileCurriculum.FieldName = "FileCurriculum"
        Me.colFileCurriculum.VisibleIndex = 177
        Me.colFileFoto.FieldName = "FileFoto"
        Me.colFileFoto.VisibleIndex = 178
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.VGridControl1)
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ApplicantsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ApplicantsForm"
        Me.Text = "ApplicantsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RH_DS As ElraDor.HumanResourcesDataSet
    Friend WithEvents RRHHAspirantesEmpleoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDAspirante As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoPaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoMaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodigoPostal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIMSS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaNacimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCURP As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSexo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLugarNacimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNacionalidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViveCon As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstadoCivil As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLicenciaManejo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPadeceEnfermedad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstatura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPeso As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPasatiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMetaVida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDVacante As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefonoFijo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefonoCelular As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaso_EstadoSalud As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaso_Deporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaso_Club As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaso_Pasatiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaso_Metavida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Padre_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Padre_Vive As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Padre_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Padre_Domicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Madre_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Madre_Vive As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Madre_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Madre_Domicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Conyuge_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Conyuge_Vive As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Conyuge_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Conyuge_Domicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo1_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo1_Vive As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo1_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo1_Domicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo2_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo2_Vive As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo2_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFam_Hijo2_Domicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Primaria_Escuela As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Primaria_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Primaria_Desde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Primaria_Hasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Primaria_Documento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Secundaria_Escuela As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Secundaria_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Secundaria_Desde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Secundaria_Hasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Secundaria_Documento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Preparatoria_Escuela As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Preparatoria_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Preparatoria_Desde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Preparatoria_Hasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Preparatoria_Documento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Carrera_Escuela As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Carrera_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Carrera_Desde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Carrera_Hasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Carrera_Documento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Carrera_Titulo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Otro_Escuela As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Otro_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Otro_Desde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Otro_Hasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Otro_Documento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_OtrosEstudios As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCono_Idioma As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCono_FuncionesOficina As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCono_PaquetesComputo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Tiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Empresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Puesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Sueldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_MotivoSeparacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_Jefe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior1_PuestoJefe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Tiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Empresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Puesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Sueldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_MotivoSeparacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_Jefe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior2_PuestoJefe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Tiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Empresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Puesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Sueldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_MotivoSeparacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_Jefe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpleoAnterior3_PuestoJefe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia1_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia1_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia1_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia1_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia1_Tiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia2_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia2_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia2_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia2_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia2_Tiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia3_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia3_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia3_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia3_Ocupacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia3_Tiempo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_ComoEntero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_Automovil As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_AutoMarca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_AutoModelo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_ParienteTrabajaNosotros As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_Deudas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_DeudasMonto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_IngresoExtra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_CasaPropia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_Renta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_RentaMonto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_PuedeViajar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGeneral_FechaIniciarTrabajar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_PersonasDependen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_PersonasVivenEnCasa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_MontoGastosMensuales As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_AlguienAyudaGastos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_AyudaAportacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_Fumas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_FumarFrecuencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_Beber As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_BeberFrecuencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_AccidenteAnterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_AccidenteDescripcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_EnfermedadCronica As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_EnfermedadCronicaDescripcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_Tatuaje As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_TatuajeLugar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_Alergia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_AlergiaDescripcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDaec_Religion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_TelefonoFijo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_TelefonoCelular As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_Direccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_Nombre1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_TelefonoFijo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_TelefonoCelular1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_Direccion1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_Nombre2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_TelefonoFijo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_TelefonoCelular2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmer_Direccion2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomicilio_Cruzamiento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomicilio_Cruzamiento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomicilio_Numero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStatusAspirante As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomicilio_Ciudad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Diplomado_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Diplomado_Duracion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAca_Diplomado_Institucion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFileCredencial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFileCurriculum As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFileFoto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RRHHVacantesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents categoryGeneral As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowViveCon As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEstadoCivil As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLicenciaManejo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPadeceEnfermedad As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEstatura As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPeso As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPasatiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowMetaVida As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaso_EstadoSalud As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaso_Deporte As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaso_Club As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category6 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents category10 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowReferencia1_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia1_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia1_Telefono As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia1_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia1_Tiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category11 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowReferencia2_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia2_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia2_Telefono As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia2_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia2_Tiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category12 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowReferencia3_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia3_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia3_Telefono As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia3_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowReferencia3_Tiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category7 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowDaec_PersonasDependen As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_PersonasVivenEnCasa As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_MontoGastosMensuales As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_AlguienAyudaGastos As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_AyudaAportacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_Fumas As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_FumarFrecuencia As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_Beber As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_BeberFrecuencia As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_AccidenteAnterior As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_AccidenteDescripcion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_EnfermedadCronica As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_EnfermedadCronicaDescripcion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_Tatuaje As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_TatuajeLugar As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_Alergia As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_AlergiaDescripcion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDaec_Religion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_ParienteTrabajaNosotros As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_Deudas As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_DeudasMonto As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_IngresoExtra As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_CasaPropia As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_Renta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_RentaMonto As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_PuedeViajar As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category9 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowGeneral_Automovil As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_AutoMarca As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowGeneral_AutoModelo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category5 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowDomicilio_Cruzamiento1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDomicilio_Cruzamiento2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDomicilio_Numero As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDomicilio_Ciudad As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryAcadémico As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents categoryPrimaria As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAca_Primaria_Escuela As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Primaria_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Primaria_Desde As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Primaria_Hasta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Primaria_Documento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryPreparatoria As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAca_Preparatoria_Escuela As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Preparatoria_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Preparatoria_Desde As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Preparatoria_Hasta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Preparatoria_Documento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryCarrera As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAca_Carrera_Escuela As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Carrera_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Carrera_Desde As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Carrera_Hasta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Carrera_Documento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Carrera_Titulo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categorySecundaria As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAca_Secundaria_Escuela As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Secundaria_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Secundaria_Desde As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Secundaria_Hasta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Secundaria_Documento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryPosgrado As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAca_Otro_Escuela As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Otro_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Otro_Desde As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Otro_Hasta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Otro_Documento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_OtrosEstudios As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category8 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAca_Diplomado_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Diplomado_Duracion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAca_Diplomado_Institucion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryConocimientos As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowCono_Idioma As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCono_FuncionesOficina As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCono_PaquetesComputo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents categoryPadre As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowFam_Padre_Vive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Padre_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Padre_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Padre_Domicilio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryMadre As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowFam_Madre_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Madre_Vive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Madre_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Madre_Domicilio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryConyuge As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowFam_Conyuge_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Conyuge_Vive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Conyuge_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Conyuge_Domicilio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CategoryChild1 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowFam_Hijo1_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo1_Vive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo1_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo1_Domicilio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CategoryChild2 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowFam_Hijo2_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo2_Vive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo2_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo2_Domicilio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryEmpleo_Anterior As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents categoryEmpleo_1 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowEmpleoAnterior1_Tiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_Empresa As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_Telefono As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_Puesto As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_Sueldo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_MotivoSeparacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_Jefe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior1_PuestoJefe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryEmpleo_2 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowEmpleoAnterior2_Tiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_Empresa As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_Telefono As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_Puesto As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_Sueldo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_MotivoSeparacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_Jefe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior2_PuestoJefe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryEmpleo_3 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowEmpleoAnterior3_Tiempo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_Empresa As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_Telefono As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_Puesto As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_Sueldo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_MotivoSeparacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_Jefe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmpleoAnterior3_PuestoJefe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category1 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents category2 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowEmer_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_TelefonoFijo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_TelefonoCelular As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_Direccion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category3 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowEmer_Nombre1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_TelefonoFijo1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_TelefonoCelular1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_Direccion1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents category4 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowEmer_Nombre2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_TelefonoFijo2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_TelefonoCelular2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEmer_Direccion2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
