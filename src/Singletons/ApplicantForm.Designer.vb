Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class ApplicantForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DsRrhh = New EmployeesDataSet()
        Me.RRHHEMPLEADOSBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me._components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoPaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoMaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomicilio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodigoPostal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIMSS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaBaja = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCalculaISRAnual = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaNacimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colContraseña = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCompleto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCURP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.EmpleadosEnPlantillaBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.colIDNomina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpleado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDNominaDetalle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDNominaInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDJornada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me._components)
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BuscarCT = New System.ComponentModel.BackgroundWorker()
        Me.TimerCT = New System.Windows.Forms.Timer(Me._components)
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colEmail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPais = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPass = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colDiasVaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAntiguedad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.colTelefono1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefono2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCategoriaPTU = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.colPlantillaSucursal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaIDPuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaDias = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaCuentaBancariaTransfer = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaBancoPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaRegistroPatronal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaPrestacion8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaSalarioDiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaTipoContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaTipoJornada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaTipoRegimen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlantillaZona = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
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
        Me.categoryHijo_1 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowFam_Hijo1_Nombre = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo1_Vive = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo1_Ocupacion = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFam_Hijo1_Domicilio = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.categoryHijo_2 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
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
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPlantillaSDI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AreasBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.RRHHPuestosBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CatalogosWorker = New System.ComponentModel.BackgroundWorker()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colRelojNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemToggleSwitch1 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BajasBinding = New System.Windows.Forms.BindingSource(Me._components)
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemToggleSwitch2 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BandedGridColumn34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BandedGridColumn35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BandedGridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn46 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn47 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn48 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn49 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn50 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn51 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn52 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn53 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn54 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.SuspendLayout()
        '
        'DsRrhh
        '
        Me.DsRrhh.DataSetName = "EmployeesDataSet"
        Me.DsRrhh.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RRHHEMPLEADOSBindingSource
        '
        Me.RRHHEMPLEADOSBindingSource.DataMember = "RRHH_EMPLEADOS"
        Me.RRHHEMPLEADOSBindingSource.DataSource = Me.DsRrhh
        '
        'EmpleadosEnPlantillaBindingSource
        '
        Me.EmpleadosEnPlantillaBindingSource.DataMember = "EmpleadosEnPlantilla"
        Me.EmpleadosEnPlantillaBindingSource.DataSource = Me.DsRrhh
        '
        'AreasBindingSource
        '
        Me.AreasBindingSource.DataMember = "Areas"
        Me.AreasBindingSource.DataSource = Me.DsRrhh
        '
        'RRHHPuestosBindingSource
        '
        Me.RRHHPuestosBindingSource.DataMember = "RRHH_Puestos"
        Me.RRHHPuestosBindingSource.DataSource = Me.DsRrhh
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.DsRrhh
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
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage5, Me.RibbonPage4, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemTextEdit1, Me.RepositoryItemComboBox1, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemToggleSwitch1, Me.RepositoryItemToggleSwitch2, Me.RepositoryItemTextEdit2, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemComboBox2, Me.RepositoryItemDateEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup7, Me.RibbonPageGroup8})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup10})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "RibbonPage5"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "RibbonPage6"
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
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem13, Me.BarButtonItem14})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem29, Me.BarButtonItem30})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem31})
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem32})
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RRHHEMPLEADOSBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.EmpleadosEnPlantillaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.AreasBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.AdvBandedGridView1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDEmpleado, Me.colNumero, Me.colNombre, Me.colApellidoPaterno, Me.colApellidoMaterno, Me.colDomicilio, Me.colColonia, Me.colEstado, Me.colCodigoPostal, Me.colRFC, Me.colIMSS, Me.colFechaAlta, Me.colFechaBaja, Me.colCalculaISRAnual, Me.colFechaNacimiento, Me.colNumeroContrato, Me.colContraseña, Me.colCategoria1, Me.colCategoria2, Me.colIDEmpresa, Me.colNombreCompleto, Me.colCURP})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDEmpleado.FieldName = "IDEmpleado"
        Me.colIDEmpleado.VisibleIndex = 0
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.VisibleIndex = 1
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.VisibleIndex = 2
        Me.colApellidoPaterno.FieldName = "ApellidoPaterno"
        Me.colApellidoPaterno.VisibleIndex = 3
        Me.colApellidoMaterno.FieldName = "ApellidoMaterno"
        Me.colApellidoMaterno.VisibleIndex = 4
        Me.colDomicilio.FieldName = "Domicilio"
        Me.colDomicilio.VisibleIndex = 5
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.VisibleIndex = 6
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 7
        Me.colCodigoPostal.FieldName = "CodigoPostal"
        Me.colCodigoPostal.VisibleIndex = 8
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.VisibleIndex = 9
        Me.colIMSS.FieldName = "IMSS"
        Me.colIMSS.VisibleIndex = 10
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.VisibleIndex = 11
        Me.colFechaBaja.FieldName = "FechaBaja"
        Me.colFechaBaja.VisibleIndex = 12
        Me.colCalculaISRAnual.FieldName = "CalculaISRAnual"
        Me.colCalculaISRAnual.VisibleIndex = 13
        Me.colFechaNacimiento.FieldName = "FechaNacimiento"
        Me.colFechaNacimiento.VisibleIndex = 14
        Me.colNumeroContrato.FieldName = "NumeroContrato"
        Me.colNumeroContrato.VisibleIndex = 15
        Me.colContraseña.FieldName = "Contraseña"
        Me.colContraseña.VisibleIndex = 16
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 17
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 18
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 19
        Me.colNombreCompleto.FieldName = "NombreCompleto"
        Me.colNombreCompleto.VisibleIndex = 20
        Me.colCURP.FieldName = "CURP"
        Me.colCURP.VisibleIndex = 21
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDNomina, Me.colIDEmpleado1, Me.colClasificacion1, Me.colIDNominaDetalle, Me.colIDNominaInfo, Me.colNombrePuesto, Me.colNombreArea, Me.colNombreSucursal, Me.colIDJornada, Me.colEmail, Me.colPais, Me.colPass, Me.colDiasVaciones, Me.colAntiguedad, Me.colTelefono1, Me.colTelefono2, Me.colCategoriaPTU, Me.colPlantillaSucursal, Me.colPlantillaIDPuesto, Me.colPlantillaDias, Me.colPlantillaPrestacion10, Me.colPlantillaPrestacion2, Me.colPlantillaPrestacion6, Me.colPlantillaPrestacion5, Me.colPlantillaPrestacion4, Me.colPlantillaPrestacion3, Me.colPlantillaCuentaBancariaTransfer, Me.colPlantillaPrestacion1, Me.colPlantillaBancoPago, Me.colPlantillaArea, Me.colPlantillaRegistroPatronal, Me.colPlantillaPrestacion7, Me.colPlantillaPrestacion9, Me.colPlantillaPrestacion8, Me.colPlantillaSalarioDiario, Me.colPlantillaTipoContrato, Me.colPlantillaTipoJornada, Me.colPlantillaTipoRegimen, Me.colPlantillaZona, Me.colPlantillaSDI, Me.colRelojNumSuc})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDNomina.FieldName = "IDNomina"
        Me.colIDNomina.VisibleIndex = 0
        Me.colIDEmpleado1.FieldName = "IDEmpleado1"
        Me.colIDEmpleado1.VisibleIndex = 1
        Me.colClasificacion1.FieldName = "Clasificacion1"
        Me.colClasificacion1.VisibleIndex = 2
        Me.colIDNominaDetalle.FieldName = "IDNominaDetalle"
        Me.colIDNominaDetalle.VisibleIndex = 3
        Me.colIDNominaInfo.FieldName = "IDNominaInfo"
        Me.colIDNominaInfo.VisibleIndex = 4
        Me.colNombrePuesto.FieldName = "NombrePuesto"
        Me.colNombrePuesto.VisibleIndex = 5
        Me.colNombreArea.FieldName = "NombreArea"
        Me.colNombreArea.VisibleIndex = 6
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.VisibleIndex = 7
        Me.colIDJornada.FieldName = "IDJornada"
        Me.colIDJornada.VisibleIndex = 8
        Me.colEmail.FieldName = "Email"
        Me.colEmail.VisibleIndex = 9
        Me.colPais.FieldName = "Pais"
        Me.colPais.VisibleIndex = 10
        Me.colPass.FieldName = "Pass"
        Me.colPass.VisibleIndex = 11
        Me.colDiasVaciones.FieldName = "DiasVaciones"
        Me.colDiasVaciones.VisibleIndex = 12
        Me.colAntiguedad.FieldName = "Antiguedad"
        Me.colAntiguedad.VisibleIndex = 13
        Me.colTelefono1.FieldName = "Telefono1"
        Me.colTelefono1.VisibleIndex = 14
        Me.colTelefono2.FieldName = "Telefono2"
        Me.colTelefono2.VisibleIndex = 15
        Me.colCategoriaPTU.FieldName = "CategoriaPTU"
        Me.colCategoriaPTU.VisibleIndex = 16
        Me.colPlantillaSucursal.FieldName = "PlantillaSucursal"
        Me.colPlantillaSucursal.VisibleIndex = 17
        Me.colPlantillaIDPuesto.FieldName = "PlantillaIDPuesto"
        Me.colPlantillaIDPuesto.VisibleIndex = 18
        Me.colPlantillaDias.FieldName = "PlantillaDias"
        Me.colPlantillaDias.VisibleIndex = 19
        Me.colPlantillaPrestacion10.FieldName = "PlantillaPrestacion10"
        Me.colPlantillaPrestacion10.VisibleIndex = 20
        Me.colPlantillaPrestacion2.FieldName = "PlantillaPrestacion2"
        Me.colPlantillaPrestacion2.VisibleIndex = 21
        Me.colPlantillaPrestacion6.FieldName = "PlantillaPrestacion6"
        Me.colPlantillaPrestacion6.VisibleIndex = 22
        Me.colPlantillaPrestacion5.FieldName = "PlantillaPrestacion5"
        Me.colPlantillaPrestacion5.VisibleIndex = 23
        Me.colPlantillaPrestacion4.FieldName = "PlantillaPrestacion4"
        Me.colPlantillaPrestacion4.VisibleIndex = 24
        Me.colPlantillaPrestacion3.FieldName = "PlantillaPrestacion3"
        Me.colPlantillaPrestacion3.VisibleIndex = 25
        Me.colPlantillaCuentaBancariaTransfer.FieldName = "PlantillaCuentaBancariaTransfer"
        Me.colPlantillaCuentaBancariaTransfer.VisibleIndex = 26
        Me.colPlantillaPrestacion1.FieldName = "PlantillaPrestacion1"
        Me.colPlantillaPrestacion1.VisibleIndex = 27
        Me.colPlantillaBancoPago.FieldName = "PlantillaBancoPago"
        Me.colPlantillaBancoPago.VisibleIndex = 28
        Me.colPlantillaArea.FieldName = "PlantillaArea"
        Me.colPlantillaArea.VisibleIndex = 29
        Me.colPlantillaRegistroPatronal.FieldName = "PlantillaRegistroPatronal"
        Me.colPlantillaRegistroPatronal.VisibleIndex = 30
        Me.colPlantillaPrestacion7.FieldName = "PlantillaPrestacion7"
        Me.colPlantillaPrestacion7.VisibleIndex = 31
        Me.colPlantillaPrestacion9.FieldName = "PlantillaPrestacion9"
        Me.colPlantillaPrestacion9.VisibleIndex = 32
        Me.colPlantillaPrestacion8.FieldName = "PlantillaPrestacion8"
        Me.colPlantillaPrestacion8.VisibleIndex = 33
        Me.colPlantillaSalarioDiario.FieldName = "PlantillaSalarioDiario"
        Me.colPlantillaSalarioDiario.VisibleIndex = 34
        Me.colPlantillaTipoContrato.FieldName = "PlantillaTipoContrato"
        Me.colPlantillaTipoContrato.VisibleIndex = 35
        Me.colPlantillaTipoJornada.FieldName = "PlantillaTipoJornada"
        Me.colPlantillaTipoJornada.VisibleIndex = 36
        Me.colPlantillaTipoRegimen.FieldName = "PlantillaTipoRegimen"
        Me.colPlantillaTipoRegimen.VisibleIndex = 37
        Me.colPlantillaZona.FieldName = "PlantillaZona"
        Me.colPlantillaZona.VisibleIndex = 38
        Me.colPlantillaSDI.FieldName = "PlantillaSDI"
        Me.colPlantillaSDI.VisibleIndex = 39
        Me.colRelojNumSuc.FieldName = "RelojNumSuc"
        Me.colRelojNumSuc.VisibleIndex = 40
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.BandedGridColumn22, Me.BandedGridColumn23, Me.BandedGridColumn24, Me.BandedGridColumn25, Me.BandedGridColumn26, Me.BandedGridColumn27, Me.BandedGridColumn28, Me.BandedGridColumn29, Me.BandedGridColumn30, Me.BandedGridColumn31, Me.BandedGridColumn32, Me.BandedGridColumn33, Me.BandedGridColumn34, Me.BandedGridColumn35, Me.BandedGridColumn36, Me.BandedGridColumn37, Me.BandedGridColumn38, Me.BandedGridColumn39, Me.BandedGridColumn40, Me.BandedGridColumn41, Me.BandedGridColumn42, Me.BandedGridColumn43, Me.BandedGridColumn44, Me.BandedGridColumn45, Me.BandedGridColumn46, Me.BandedGridColumn47, Me.BandedGridColumn48, Me.BandedGridColumn49, Me.BandedGridColumn50, Me.BandedGridColumn51, Me.BandedGridColumn52, Me.BandedGridColumn53, Me.BandedGridColumn54})
        Me.AdvBandedGridView1.GridControl = Me.GridControl3
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.GridControl1)
        Me.ClientPanel.Controls.Add(Me.PanelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl2)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.RadioGroup1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Height = 200
        Me.PanelControl1.Name = "PanelControl1"
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton4)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Height = 200
        Me.PanelControl2.Name = "PanelControl2"
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Text = "SimpleButton4"
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Top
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
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.VGridControl1)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelContainer1.Width = 300
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 300
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Text = "DockPanel3"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel4.Width = 300
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Text = "DockPanel4"
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        '
        'ApplicantForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ApplicantForm"
        Me.Text = "ApplicantForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DsRrhh As EmployeesDataSet
    Friend WithEvents RRHHEMPLEADOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoPaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoMaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomicilio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodigoPostal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIMSS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCalculaISRAnual As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaNacimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colContraseña As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCompleto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCURP As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EmpleadosEnPlantillaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDNomina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDNominaDetalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDNominaInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDJornada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BuscarCT As System.ComponentModel.BackgroundWorker
    Friend WithEvents TimerCT As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colEmail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPass As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colDiasVaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAntiguedad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTelefono1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefono2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCategoriaPTU As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents colPlantillaSucursal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaIDPuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaDias As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaCuentaBancariaTransfer As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaBancoPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaRegistroPatronal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaPrestacion8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaSalarioDiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaTipoContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaTipoJornada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaTipoRegimen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlantillaZona As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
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
    Friend WithEvents categoryHijo_1 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowFam_Hijo1_Nombre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo1_Vive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo1_Ocupacion As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFam_Hijo1_Domicilio As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryHijo_2 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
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
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPlantillaSDI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RRHHPuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CatalogosWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colRelojNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemToggleSwitch1 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BajasBinding As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemToggleSwitch2 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents GridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand25 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand26 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BandedGridColumn34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BandedGridColumn35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BandedGridColumn36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn44 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn45 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn46 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn47 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn48 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn49 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn50 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn51 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn52 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn53 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn54 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit

    Private _currentRow As DataRow
    Private IDEmpleadoNew As String
    Private IDUsuarioNew As String
End Class
End Namespace
