Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HOT_CheckInInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckInInfoRow)
        
        Private columnIDCheckIn As Global.System.Data.DataColumn
        
        Private columnIDRoom As Global.System.Data.DataColumn
        
        Private columnFechaCheckIn As Global.System.Data.DataColumn
        
        Private columnFechaCheckOut As Global.System.Data.DataColumn
        
        Private columnAdultos As Global.System.Data.DataColumn
        
        Private columnNiños As Global.System.Data.DataColumn
        
        Private columnBebes As Global.System.Data.DataColumn
        
        Private columnFolioFisico As Global.System.Data.DataColumn
        
        Private columnResponsableNombre As Global.System.Data.DataColumn
        
        Private columnResponsableIdentificacion As Global.System.Data.DataColumn
        
        Private columnResponsableTipoIdentificacion As Global.System.Data.DataColumn
        
        Private columnAcompañante1Nombre As Global.System.Data.DataColumn
        
        Private columnAcompañante1Identificacion As Global.System.Data.DataColumn
        
        Private columnAcompañante1TipoIdentificacion As Global.System.Data.DataColumn
        
        Private columnAcompañante2Nombre As Global.System.Data.DataColumn
        
        Private columnAcompañante2Identificacion As Global.System.Data.DataColumn
        
        Private columnAcompañante2TipoIdentificacion As Global.System.Data.DataColumn
        
        Private columnAcompañante1FechaNacimiento As Global.System.Data.DataColumn
        
        Private columnAcompañante2FechaNacimiento As Global.System.Data.DataColumn
        
        Private columnIDReservacion As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnRequiereCuna As Global.System.Data.DataColumn
        
        Private columnRequiereCamaExtra As Global.System.Data.DataColumn
        
        Private columnRequiereAsistenciaEspecial As Global.System.Data.DataColumn
        
        Private columnRazonHospedaje As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnIDPlan As Global.System.Data.DataColumn
        
        Private columnResponsableFechaNacimiento As Global.System.Data.DataColumn
        
        Private columnVehiculoTipo As Global.System.Data.DataColumn
        
        Private columnVehiculoPlacas As Global.System.Data.DataColumn
        
        Private columnVehiculoMarca As Global.System.Data.DataColumn
        
        Private columnVehiculoColor As Global.System.Data.DataColumn
        
        Private columnFechaCheckOutReal As Global.System.Data.DataColumn
        
        Private columnCheckOutHechoPor As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnIDAgencia As Global.System.Data.DataColumn
        
        Private columnGrupo As Global.System.Data.DataColumn
        
        Private columnGrupoRazon As Global.System.Data.DataColumn
        
        Private columnNumeroCajaFuerte As Global.System.Data.DataColumn
        
        Private columnControlRemotoAire As Global.System.Data.DataColumn
        
        Private columnControlRemotoTV As Global.System.Data.DataColumn
        
        Private columnIDSegmento As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnCiudad As Global.System.Data.DataColumn
        
        Private columnDividirFacturaEn As Global.System.Data.DataColumn
        
        Private columnIDCheckInConcentrador As Global.System.Data.DataColumn
        
        Private columnFechaCheckInReal As Global.System.Data.DataColumn
        
        Private columnCheckInHechoPor As Global.System.Data.DataColumn
        
        Private columnFechaVencimiento As Global.System.Data.DataColumn
        
        Private columnVoucherAbiertoOperacion As Global.System.Data.DataColumn
        
        Private columnVoucherAbiertoMonto As Global.System.Data.DataColumn
        
        Private columnNoches As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRequiereTransporte As Global.System.Data.DataColumn
        
        Private columnRequiereDesayuno As Global.System.Data.DataColumn
        
        Private columnEsquemaFacturacion As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnPrivacidadEnvioPublicadHotel As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnFolioReservacion As Global.System.Data.DataColumn
        
        Private columnFechaCheckInCronograma As Global.System.Data.DataColumn
        
        Private columnFechaCheckOutCronograma As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnAuditoriaTarifasUsuario As Global.System.Data.DataColumn
        
        Private columnAuditoriaTarifasFecha As Global.System.Data.DataColumn
        
        Private columnAuditoriaPolizasUsuario As Global.System.Data.DataColumn
        
        Private columnAuditoriaPolizasFecha As Global.System.Data.DataColumn
        
        Private columnNombreMovimiento As Global.System.Data.DataColumn
        
        Private columnNombreAgencia As Global.System.Data.DataColumn
        
        Private columnNombrePlan As Global.System.Data.DataColumn
        
        Private columnFacturas As Global.System.Data.DataColumn
        
        Private columnAuditoriaObservacion As Global.System.Data.DataColumn
        
        Private columnAuditoriaObservacionSolventada As Global.System.Data.DataColumn
        
        Private columnNocheCheckIn As Global.System.Data.DataColumn
        
        Private columnNocheCheckOut As Global.System.Data.DataColumn
        
        Private columnAgenciaConciliado As Global.System.Data.DataColumn
        
        Private columnAgenciaConciliadoPor As Global.System.Data.DataColumn
        
        Private columnAgenciaComision As Global.System.Data.DataColumn
        
        Private columnIsCuentaPorCobrar As Global.System.Data.DataColumn
        
        Private columnIsCargosLibresPermitidos As Global.System.Data.DataColumn
        
        Private columnCanceladoFecha As Global.System.Data.DataColumn
        
        Private columnCanceladoPor As Global.System.Data.DataColumn
        
        Private columnNumeroPlancha As Global.System.Data.DataColumn
        
        Private columnNumeroSecadora As Global.System.Data.DataColumn
        
        Private columnNumeroControlCable As Global.System.Data.DataColumn
        
        Private columnNumeroTabla As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddHOT_CheckInInfoRow(ByVal IDRoom As Integer, ByVal FechaCheckIn As Date, ByVal FechaCheckOut As Date, ByVal Adultos As Integer, ByVal Niños As Integer, ByVal Bebes As Integer, ByVal FolioFisico As String, ByVal ResponsableNombre As String, ByVal ResponsableIdentificacion As String, ByVal ResponsableTipoIdentificacion As String, ByVal Acompañante1Nombre As String, ByVal Acompañante1Identificacion As String, ByVal Acompañante1TipoIdentificacion As String, ByVal Acompañante2Nombre As String, ByVal Acompañante2Identificacion As String, ByVal Acompañante2TipoIdentificacion As String, ByVal Acompañante1FechaNacimiento As Date, ByVal Acompañante2FechaNacimiento As Date, ByVal parentReservationRowByIDReservacion As ReservationRow, ByVal Observaciones As String, ByVal RequiereCuna As Boolean, ByVal RequiereCamaExtra As Boolean, ByVal RequiereAsistenciaEspecial As Boolean, ByVal RazonHospedaje As String, ByVal Pais As String, ByVal IDPlan As Integer, ByVal ResponsableFechaNacimiento As Date, ByVal VehiculoTipo As String, ByVal VehiculoPlacas As String, ByVal VehiculoMarca As String, ByVal VehiculoColor As String, ByVal FechaCheckOutReal As Date, ByVal CheckOutHechoPor As String, ByVal Telefono As String, ByVal Email As String, ByVal parentAgencyRowByIDAgencia As AgencyRow, ByVal Grupo As String, ByVal GrupoRazon As String, ByVal NumeroCajaFuerte As String, ByVal ControlRemotoAire As String, ByVal ControlRemotoTV As String, ByVal IDSegmento As String, ByVal Estado As String, ByVal Ciudad As String, ByVal DividirFacturaEn As Integer, ByVal IDCheckInConcentrador As Integer, ByVal FechaCheckInReal As Date, ByVal CheckInHechoPor As String, ByVal FechaVencimiento As Date, ByVal VoucherAbiertoOperacion As String, ByVal VoucherAbiertoMonto As Double, ByVal Noches As Integer, ByVal Status As String, ByVal RequiereTransporte As Boolean, ByVal RequiereDesayuno As Boolean, ByVal EsquemaFacturacion As String, ByVal CreatedBy As String, ByVal CreatedTime As Date, ByVal PrivacidadEnvioPublicadHotel As String, ByVal TipoMovimiento As Integer, ByVal FolioReservacion As String, ByVal FechaCheckInCronograma As Date, ByVal FechaCheckOutCronograma As Date, ByVal Importe As Double, ByVal AuditoriaTarifasUsuario As String, ByVal AuditoriaTarifasFecha As Date, ByVal AuditoriaPolizasUsuario As String, ByVal AuditoriaPolizasFecha As Date, ByVal NombreMovimiento As String, ByVal NombreAgencia As String, ByVal NombrePlan As String, ByVal Facturas As String, ByVal AuditoriaObservacion As String, ByVal AuditoriaObservacionSolventada As Date, ByVal NocheCheckIn As Date, ByVal NocheCheckOut As Date, ByVal AgenciaConciliado As Date, ByVal AgenciaConciliadoPor As String, ByVal AgenciaComision As Double, ByVal IsCuentaPorCobrar As Boolean, ByVal IsCargosLibresPermitidos As Boolean, ByVal CanceladoFecha As Date, ByVal CanceladoPor As String, ByVal NumeroPlancha As String, ByVal NumeroSecadora As String, ByVal NumeroControlCable As String, ByVal NumeroTabla As String) As CheckInInfoRow
            Dim rowCheckInInfoRow As CheckInInfoRow = CType(Me.NewRow,CheckInInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDRoom, FechaCheckIn, FechaCheckOut, Adultos, Niños, Bebes, FolioFisico, ResponsableNombre, ResponsableIdentificacion, ResponsableTipoIdentificacion, Acompañante1Nombre, Acompañante1Identificacion, Acompañante1TipoIdentificacion, Acompañante2Nombre, Acompañante2Identificacion, Acompañante2TipoIdentificacion, Acompañante1FechaNacimiento, Acompañante2FechaNacimiento, Nothing, Observaciones, RequiereCuna, RequiereCamaExtra, RequiereAsistenciaEspecial, RazonHospedaje, Pais, IDPlan, ResponsableFechaNacimiento, VehiculoTipo, VehiculoPlacas, VehiculoMarca, VehiculoColor, FechaCheckOutReal, CheckOutHechoPor, Telefono, Email, Nothing, Grupo, GrupoRazon, NumeroCajaFuerte, ControlRemotoAire, ControlRemotoTV, IDSegmento, Estado, Ciudad, DividirFacturaEn, IDCheckInConcentrador, FechaCheckInReal, CheckInHechoPor, FechaVencimiento, VoucherAbiertoOperacion, VoucherAbiertoMonto, Noches, Status, RequiereTransporte, RequiereDesayuno, EsquemaFacturacion, CreatedBy, CreatedTime, PrivacidadEnvioPublicadHotel, TipoMovimiento, FolioReservacion, FechaCheckInCronograma, FechaCheckOutCronograma, Importe, AuditoriaTarifasUsuario, AuditoriaTarifasFecha, AuditoriaPolizasUsuario, AuditoriaPolizasFecha, NombreMovimiento, NombreAgencia, NombrePlan, Facturas, AuditoriaObservacion, AuditoriaObservacionSolventada, NocheCheckIn, NocheCheckOut, AgenciaConciliado, AgenciaConciliadoPor, AgenciaComision, IsCuentaPorCobrar, IsCargosLibresPermitidos, CanceladoFecha, CanceladoPor, NumeroPlancha, NumeroSecadora, NumeroControlCable, NumeroTabla}
            If (Not (parentReservationRowByIDReservacion) Is Nothing) Then
                columnValuesArray(19) = parentReservationRowByIDReservacion(0)
            End If
            If (Not (parentAgencyRowByIDAgencia) Is Nothing) Then
                columnValuesArray(36) = parentAgencyRowByIDAgencia(0)
            End If
            rowCheckInInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckInInfoRow)
            Return rowCheckInInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDCheckIn(ByVal IDCheckIn As Integer) As CheckInInfoRow
            Return CType(Me.Rows.Find(New Object() {IDCheckIn}),CheckInInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HOT_CheckInInfoDataTable = CType(MyBase.Clone,HOT_CheckInInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HOT_CheckInInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCheckIn = MyBase.Columns("IDCheckIn")
            Me.columnIDRoom = MyBase.Columns("IDRoom")
            Me.columnFechaCheckIn = MyBase.Columns("FechaCheckIn")
            Me.columnFechaCheckOut = MyBase.Columns("FechaCheckOut")
            Me.columnAdultos = MyBase.Columns("Adultos")
            Me.columnNiños = MyBase.Columns("Niños")
            Me.columnBebes = MyBase.Columns("Bebes")
            Me.columnFolioFisico = MyBase.Columns("FolioFisico")
            Me.columnResponsableNombre = MyBase.Columns("ResponsableNombre")
            Me.columnResponsableIdentificacion = MyBase.Columns("ResponsableIdentificacion")
            Me.columnResponsableTipoIdentificacion = MyBase.Columns("ResponsableTipoIdentificacion")
            Me.columnAcompañante1Nombre = MyBase.Columns("Acompañante1Nombre")
            Me.columnAcompañante1Identificacion = MyBase.Columns("Acompañante1Identificacion")
            Me.columnAcompañante1TipoIdentificacion = MyBase.Columns("Acompañante1TipoIdentificacion")
            Me.columnAcompañante2Nombre = MyBase.Columns("Acompañante2Nombre")
            Me.columnAcompañante2Identificacion = MyBase.Columns("Acompañante2Identificacion")
            Me.columnAcompañante2TipoIdentificacion = MyBase.Columns("Acompañante2TipoIdentificacion")
            Me.columnAcompañante1FechaNacimiento = MyBase.Columns("Acompañante1FechaNacimiento")
            Me.columnAcompañante2FechaNacimiento = MyBase.Columns("Acompañante2FechaNacimiento")
            Me.columnIDReservacion = MyBase.Columns("IDReservacion")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnRequiereCuna = MyBase.Columns("RequiereCuna")
            Me.columnRequiereCamaExtra = MyBase.Columns("RequiereCamaExtra")
            Me.columnRequiereAsistenciaEspecial = MyBase.Columns("RequiereAsistenciaEspecial")
            Me.columnRazonHospedaje = MyBase.Columns("RazonHospedaje")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnIDPlan = MyBase.Columns("IDPlan")
            Me.columnResponsableFechaNacimiento = MyBase.Columns("ResponsableFechaNacimiento")
            Me.columnVehiculoTipo = MyBase.Columns("VehiculoTipo")
            Me.columnVehiculoPlacas = MyBase.Columns("VehiculoPlacas")
            Me.columnVehiculoMarca = MyBase.Columns("VehiculoMarca")
            Me.columnVehiculoColor = MyBase.Columns("VehiculoColor")
            Me.columnFechaCheckOutReal = MyBase.Columns("FechaCheckOutReal")
            Me.columnCheckOutHechoPor = MyBase.Columns("CheckOutHechoPor")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnIDAgencia = MyBase.Columns("IDAgencia")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnGrupoRazon = MyBase.Columns("GrupoRazon")
            Me.columnNumeroCajaFuerte = MyBase.Columns("NumeroCajaFuerte")
            Me.columnControlRemotoAire = MyBase.Columns("ControlRemotoAire")
            Me.columnControlRemotoTV = MyBase.Columns("ControlRemotoTV")
            Me.columnIDSegmento = MyBase.Columns("IDSegmento")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnCiudad = MyBase.Columns("Ciudad")
            Me.columnDividirFacturaEn = MyBase.Columns("DividirFacturaEn")
            Me.columnIDCheckInConcentrador = MyBase.Columns("IDCheckInConcentrador")
            Me.columnFechaCheckInReal = MyBase.Columns("FechaCheckInReal")
            Me.columnCheckInHechoPor = MyBase.Columns("CheckInHechoPor")
            Me.columnFechaVencimiento = MyBase.Columns("FechaVencimiento")
            Me.columnVoucherAbiertoOperacion = MyBase.Columns("VoucherAbiertoOperacion")
            Me.columnVoucherAbiertoMonto = MyBase.Columns("VoucherAbiertoMonto")
            Me.columnNoches = MyBase.Columns("Noches")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRequiereTransporte = MyBase.Columns("RequiereTransporte")
            Me.columnRequiereDesayuno = MyBase.Columns("RequiereDesayuno")
            Me.columnEsquemaFacturacion = MyBase.Columns("EsquemaFacturacion")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnPrivacidadEnvioPublicadHotel = MyBase.Columns("PrivacidadEnvioPublicadHotel")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnFolioReservacion = MyBase.Columns("FolioReservacion")
            Me.columnFechaCheckInCronograma = MyBase.Columns("FechaCheckInCronograma")
            Me.columnFechaCheckOutCronograma = MyBase.Columns("FechaCheckOutCronograma")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnAuditoriaTarifasUsuario = MyBase.Columns("AuditoriaTarifasUsuario")
            Me.columnAuditoriaTarifasFecha = MyBase.Columns("AuditoriaTarifasFecha")
            Me.columnAuditoriaPolizasUsuario = MyBase.Columns("AuditoriaPolizasUsuario")
            Me.columnAuditoriaPolizasFecha = MyBase.Columns("AuditoriaPolizasFecha")
            Me.columnNombreMovimiento = MyBase.Columns("NombreMovimiento")
            Me.columnNombreAgencia = MyBase.Columns("NombreAgencia")
            Me.columnNombrePlan = MyBase.Columns("NombrePlan")
            Me.columnFacturas = MyBase.Columns("Facturas")
            Me.columnAuditoriaObservacion = MyBase.Columns("AuditoriaObservacion")
            Me.columnAuditoriaObservacionSolventada = MyBase.Columns("AuditoriaObservacionSolventada")
            Me.columnNocheCheckIn = MyBase.Columns("NocheCheckIn")
            Me.columnNocheCheckOut = MyBase.Columns("NocheCheckOut")
            Me.columnAgenciaConciliado = MyBase.Columns("AgenciaConciliado")
            Me.columnAgenciaConciliadoPor = MyBase.Columns("AgenciaConciliadoPor")
            Me.columnAgenciaComision = MyBase.Columns("AgenciaComision")
            Me.columnIsCuentaPorCobrar = MyBase.Columns("IsCuentaPorCobrar")
            Me.columnIsCargosLibresPermitidos = MyBase.Columns("IsCargosLibresPermitidos")
            Me.columnCanceladoFecha = MyBase.Columns("CanceladoFecha")
            Me.columnCanceladoPor = MyBase.Columns("CanceladoPor")
            Me.columnNumeroPlancha = MyBase.Columns("NumeroPlancha")
            Me.columnNumeroSecadora = MyBase.Columns("NumeroSecadora")
            Me.columnNumeroControlCable = MyBase.Columns("NumeroControlCable")
            Me.columnNumeroTabla = MyBase.Columns("NumeroTabla")
            Me.columnrenglon_hab = MyBase.Columns("renglon_hab")
            Me.columnordinal = MyBase.Columns("ordinal")
            Me.columnCheckin_fechah = MyBase.Columns("Checkin_fechah")
            Me.columnCheckot_fechah = MyBase.Columns("Checkot_fechah")
            Me.columnCheckin_cant_adultosh = MyBase.Columns("Checkin_cant_adultosh")
            Me.columnCheckin_cant_ninosh = MyBase.Columns("Checkin_cant_ninosh")
            Me.columnObser_id_contratos = MyBase.Columns("Obser_id_contratos")
            Me.columnObser_checkin_adultos = MyBase.Columns("Obser_checkin_adultos")
            Me.columnObser_checkin_ninos = MyBase.Columns("Obser_checkin_ninos")
            Me.columnObser_checkin_bol = MyBase.Columns("Obser_checkin_bol")
            Me.columnObser_checkin_pla = MyBase.Columns("Obser_checkin_pla")
            Me.columnObser_checkin_tpv = MyBase.Columns("Obser_checkin_tpv")
            Me.columnObser_checkin_dp = MyBase.Columns("Obser_checkin_dp")
            Me.columnObser_checkin_cht = MyBase.Columns("Obser_checkin_cht")
            Me.columnObser_checkin_pds = MyBase.Columns("Obser_checkin_pds")
            Me.columnObser_checkin_conta = MyBase.Columns("Obser_checkin_conta")
            Me.columnObser_checkin_rest = MyBase.Columns("Obser_checkin_rest")
            Me.columnObser_checkin_fecha_eta = MyBase.Columns("Obser_checkin_fecha_eta")
            Me.columnObser_checkin_fecha_etd = MyBase.Columns("Obser_checkin_fecha_etd")
            Me.columncheckin_transportista_id = MyBase.Columns("checkin_transportista_id")
            Me.columncheckin_ultimo_puerto_observacion = MyBase.Columns("checkin_ultimo_puerto_observacion")
            Me.columnCheckIn_Contrato_precio_care = MyBase.Columns("CheckIn_Contrato_precio_care")
            Me.columnCheckIn_Contrato_precio_mantenimiento = MyBase.Columns("CheckIn_Contrato_precio_mantenimiento")
            Me.columnCheckIn_Contrato_precio_confort = MyBase.Columns("CheckIn_Contrato_precio_confort")
            Me.columncheckin_proximo_puerto_observacion = MyBase.Columns("checkin_proximo_puerto_observacion")
            Me.columncheckin_pais_proximo_destino = MyBase.Columns("checkin_pais_proximo_destino")
            Me.columncheckin_user_activo = MyBase.Columns("checkin_user_activo")
            Me.columncheckin_fecha_modificacion = MyBase.Columns("checkin_fecha_modificacion")
            Me.columnCheckIn_Cliente_Direccion = MyBase.Columns("CheckIn_Cliente_Direccion")
            Me.columnCheckIn_Cliente_Provincia = MyBase.Columns("CheckIn_Cliente_Provincia")
            Me.columncheckin_usuario_creador = MyBase.Columns("checkin_usuario_creador")
            Me.columnCheckIn_PlanAlimentacion = MyBase.Columns("CheckIn_PlanAlimentacion")
            Me.columncheckin_fecha_creacion = MyBase.Columns("checkin_fecha_creacion")
            Me.columnKGBCode = MyBase.Columns("KGBCode")
            Me.columnKGBPassportNo = MyBase.Columns("KGBPassportNo")
            Me.columnKGBVisaNo = MyBase.Columns("KGBVisaNo")
            Me.columnKGBVisaType = MyBase.Columns("KGBVisaType")
            Me.columnKGBVisaRef = MyBase.Columns("KGBVisaRef")
            Me.columnKGBCreatedUser = MyBase.Columns("KGBCreatedUser")
            Me.columnKGBCreatedComputer = MyBase.Columns("KGBCreatedComputer")
            Me.columnKGBLastUpdatedUser = MyBase.Columns("KGBLastUpdatedUser")
            Me.columnKGBLastUpdatedComputer = MyBase.Columns("KGBLastUpdatedComputer")
            Me.columnKGBApprovedUser = MyBase.Columns("KGBApprovedUser")
            Me.columnKGBApprovedComputer = MyBase.Columns("KGBApprovedComputer")
            Me.columnKGBVoidUser = MyBase.Columns("KGBVoidUser")
            Me.columnMWZCode = MyBase.Columns("MWZCode")
            Me.columnKGBGuestType = MyBase.Columns("KGBGuestType")
            Me.columnKGBCreatedTimestamp = MyBase.Columns("KGBCreatedTimestamp")
            Me.columnKGBLastUpdatedTimestamp = MyBase.Columns("KGBLastUpdatedTimestamp")
            Me.columnKGBApprovedTimestamp = MyBase.Columns("KGBApprovedTimestamp")
            Me.columnKGBVoidTimestamp = MyBase.Columns("KGBVoidTimestamp")
            Me.columnKGBRunNo = MyBase.Columns("KGBRunNo")
            Me.columnKGBCompCode = MyBase.Columns("KGBCompCode")
            Me.columnKGBStatus = MyBase.Columns("KGBStatus")
            Me.columnHBHVisible = MyBase.Columns("HBHVisible")
            Me.columncab = MyBase.Columns("cab")
            Me.columnKGBTerminationUser = MyBase.Columns("KGBTerminationUser")
            Me.columnKGBTerminationComputer = MyBase.Columns("KGBTerminationComputer")
            Me.columnKGBTerminationTimestamp = MyBase.Columns("KGBTerminationTimestamp")
            Me.columnKGBVoidReason = MyBase.Columns("KGBVoidReason")
            Me.columnKGBDocFamilyCode = MyBase.Columns("KGBDocFamilyCode")
            Me.columnKGBVoidComputer = MyBase.Columns("KGBVoidComputer")
            Me.columnKGBApprovedCancelTimestamp = MyBase.Columns("KGBApprovedCancelTimestamp")
            Me.columnKGBApprovedVoidTimestamp = MyBase.Columns("KGBApprovedVoidTimestamp")
            Me.columnKGBNoOfPax = MyBase.Columns("KGBNoOfPax")
            Me.columnKGBTerminationApprovedUser = MyBase.Columns("KGBTerminationApprovedUser")
            Me.columnKGBTerminationApprovedTimestamp = MyBase.Columns("KGBTerminationApprovedTimestamp")
            Me.columnKGBTerminationApprovedComputer = MyBase.Columns("KGBTerminationApprovedComputer")
            Me.columnKGBTerminationDate = MyBase.Columns("KGBTerminationDate")
            Me.columnKGBTerminationReason = MyBase.Columns("KGBTerminationReason")
            Me.columnKGBTerminationComputerBackup = MyBase.Columns("KGBTerminationComputerBackup")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKGBCardNo = MyBase.Columns("KGBCardNo")
            Me.columnKGBCardHolderName = MyBase.Columns("KGBCardHolderName")
            Me.columnKGBCardExpiryDate = MyBase.Columns("KGBCardExpiryDate")
            Me.columnKGBCheckInDate = MyBase.Columns("KGBCheckInDate")
            Me.columnKGBCheckOutDate = MyBase.Columns("KGBCheckOutDate")
            Me.columnKGBDueInDate = MyBase.Columns("KGBDueInDate")
            Me.columnKGBCheckInBy = MyBase.Columns("KGBCheckInBy")
            Me.columnKGBOutstandingAmt = MyBase.Columns("KGBOutstandingAmt")
        End Sub
        
    End Class
    
End Class
End Namespace
