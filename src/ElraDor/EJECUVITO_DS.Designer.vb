Option Strict Off
Option Explicit On

Namespace ElraDor


Partial Public Class EJECUVITO_DS
    Inherits Global.System.Data.DataSet
        
    Private table_SystemMenu As _SystemMenuDataTable
    
    Private tableMovimientosBancos As MovimientosBancosDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property _SystemMenu() As _SystemMenuDataTable
        Get
            Return Me.table_SystemMenu
        End Get
    End Property
    
    Public ReadOnly Property MovimientosBancos() As MovimientosBancosDataTable
        Get
            Return Me.tableMovimientosBancos
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EJECUVITO_DS = CType(MyBase.Clone,EJECUVITO_DS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.table_SystemMenu = CType(MyBase.Tables("_SystemMenu"),_SystemMenuDataTable)
        If (Not (Me.table_SystemMenu) Is Nothing) Then
            Me.table_SystemMenu.InitVars
        End If
        Me.tableMovimientosBancos = CType(MyBase.Tables("MovimientosBancos"),MovimientosBancosDataTable)
        If (Not (Me.tableMovimientosBancos) Is Nothing) Then
            Me.tableMovimientosBancos.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "EJECUVITO_DS"
        Me.EnforceConstraints = true
        Me.table_SystemMenu = New _SystemMenuDataTable()
        MyBase.Tables.Add(Me.table_SystemMenu)
        Me.tableMovimientosBancos = New MovimientosBancosDataTable()
        MyBase.Tables.Add(Me.tableMovimientosBancos)
    End Sub
    
    Partial Public Class _SystemMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemMenuRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "_SystemMenu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SYSM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMenu
            End Get
        End Property
                Public ReadOnly Property SYSM_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
                Public ReadOnly Property SYSM_MENUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeccion
            End Get
        End Property
                Public ReadOnly Property SYSM_SUBMENUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreMenu
            End Get
        End Property
                Public ReadOnly Property SYSM_NIVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQueryID
            End Get
        End Property
                Public ReadOnly Property SYSM_VISIBLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskFechas
            End Get
        End Property
                Public ReadOnly Property SYSM_FAVORITOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskFecha
            End Get
        End Property
                Public ReadOnly Property SYSM_OPENSDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskCatalogoProducto
            End Get
        End Property
                Public ReadOnly Property SYSM_CLOSESDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskCatalogos1
            End Get
        End Property
                Public ReadOnly Property SYSM_ROTATESDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskInputBox
            End Get
        End Property
                Public ReadOnly Property SYSM_ALIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalogos1_Tipo
            End Get
        End Property
                Public ReadOnly Property SYSM_DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalogos1_BindingFilter
            End Get
        End Property
                Public ReadOnly Property SYSM_LOOKANDFEELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalogos1_FriendlyName
            End Get
        End Property
                Public ReadOnly Property SYSM_GRUPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalogoProducto_Tipo
            End Get
        End Property
                Public ReadOnly Property SYSM_MENUNOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalogoProducto_BindingFilter
            End Get
        End Property
                Public ReadOnly Property SYSM_SUBMENUNOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalogoProducto_FriendlyName
            End Get
        End Property
                Public ReadOnly Property SYSM_ATAJOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputBoxStr
            End Get
        End Property
                Public ReadOnly Property SYSM_AYUDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQLWhere
            End Get
        End Property
                Public ReadOnly Property SYSM_CATEGORIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCode
            End Get
        End Property
                Public ReadOnly Property SYSM_PROPIETARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
                Public ReadOnly Property SYSM_ICONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportFile
            End Get
        End Property
                Public ReadOnly Property SYSM_ALTOBOTONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportVersio
            End Get
        End Property
                Public ReadOnly Property SYSM_IMAGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayoutXML
            End Get
        End Property
                Public ReadOnly Property SYSM_ANCHOBOTONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayoutVersion
            End Get
        End Property
                Public ReadOnly Property SYSM_LOOKANDMENUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property
                Public ReadOnly Property SYSM_ICONOMENUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSistema
            End Get
        End Property
                Public ReadOnly Property SYSM_PADREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayoutFileName
            End Get
        End Property
                Public ReadOnly Property SYSM_LOOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportFileName
            End Get
        End Property
                Public ReadOnly Property SYSM_FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutedDate
            End Get
        End Property
                Public ReadOnly Property SYSM_PADRECODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutedBy
            End Get
        End Property
                Public ReadOnly Property SYSM_IDIOMA_INGLESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutedConcepto
            End Get
        End Property
                Public ReadOnly Property SYSM_ACCIONESPECIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutedResultado
            End Get
        End Property
                Public ReadOnly Property SYSM_TITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURLRepx
            End Get
        End Property
                Public ReadOnly Property SYSM_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURLLayout
            End Get
        End Property
                Public ReadOnly Property SYSM_RANGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDIcon
            End Get
        End Property
                Public ReadOnly Property SYSM_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskSucursal
            End Get
        End Property
                Public ReadOnly Property SYSM_CARGOINICIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskCliente
            End Get
        End Property
                Public ReadOnly Property SYSM_EXPANDIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskProveedor
            End Get
        End Property
                Public ReadOnly Property SYSM_SOLOLECTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskArea
            End Get
        End Property
                Public ReadOnly Property SYSM_SDONAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property
                Public Function NewSystemMenuRow() As SystemMenuRow
            Return CType(Me.NewRow,SystemMenuRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SystemMenuRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SystemMenuRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RowChanged(Me, New SystemMenuRowChangeEvent(CType(e.Row,SystemMenuRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RowChanging(Me, New SystemMenuRowChangeEvent(CType(e.Row,SystemMenuRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RowDeleted(Me, New SystemMenuRowChangeEvent(CType(e.Row,SystemMenuRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RowDeleting(Me, New SystemMenuRowChangeEvent(CType(e.Row,SystemMenuRow), e.Action))
        End Sub
        
        'The SYSM_* names are the ones SystemMenuRow reads; the last column has no row member and keeps the default name.
        Private Sub InitClass()
            Me.columnIDMenu = New Global.System.Data.DataColumn("SYSM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMenu)
            Me.columnArea = New Global.System.Data.DataColumn("SYSM_CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnSeccion = New Global.System.Data.DataColumn("SYSM_MENU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeccion)
            Me.columnNombreMenu = New Global.System.Data.DataColumn("SYSM_SUBMENU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreMenu)
            Me.columnQueryID = New Global.System.Data.DataColumn("SYSM_NIVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQueryID)
            Me.columnAskFechas = New Global.System.Data.DataColumn("SYSM_VISIBLE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskFechas)
            Me.columnAskFecha = New Global.System.Data.DataColumn("SYSM_FAVORITO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskFecha)
            Me.columnAskCatalogoProducto = New Global.System.Data.DataColumn("SYSM_OPENSDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskCatalogoProducto)
            Me.columnAskCatalogos1 = New Global.System.Data.DataColumn("SYSM_CLOSESDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskCatalogos1)
            Me.columnAskInputBox = New Global.System.Data.DataColumn("SYSM_ROTATESDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskInputBox)
            Me.columnCatalogos1_Tipo = New Global.System.Data.DataColumn("SYSM_ALIAS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogos1_Tipo)
            Me.columnCatalogos1_BindingFilter = New Global.System.Data.DataColumn("SYSM_DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogos1_BindingFilter)
            Me.columnCatalogos1_FriendlyName = New Global.System.Data.DataColumn("SYSM_LOOKANDFEEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogos1_FriendlyName)
            Me.columnCatalogoProducto_Tipo = New Global.System.Data.DataColumn("SYSM_GRUPO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogoProducto_Tipo)
            Me.columnCatalogoProducto_BindingFilter = New Global.System.Data.DataColumn("SYSM_MENUNOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogoProducto_BindingFilter)
            Me.columnCatalogoProducto_FriendlyName = New Global.System.Data.DataColumn("SYSM_SUBMENUNOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogoProducto_FriendlyName)
            Me.columnInputBoxStr = New Global.System.Data.DataColumn("SYSM_ATAJO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputBoxStr)
            Me.columnSQLWhere = New Global.System.Data.DataColumn("SYSM_AYUDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQLWhere)
            Me.columnVBCode = New Global.System.Data.DataColumn("SYSM_CATEGORIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCode)
            Me.columnDescripcion = New Global.System.Data.DataColumn("SYSM_PROPIETARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnReportFile = New Global.System.Data.DataColumn("SYSM_ICONO", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportFile)
            Me.columnReportVersio = New Global.System.Data.DataColumn("SYSM_ALTOBOTON", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportVersio)
            Me.columnLayoutXML = New Global.System.Data.DataColumn("SYSM_IMAGEN", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutXML)
            Me.columnLayoutVersion = New Global.System.Data.DataColumn("SYSM_ANCHOBOTON", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutVersion)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("SYSM_LOOKANDMENU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnIDSistema = New Global.System.Data.DataColumn("SYSM_ICONOMENU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSistema)
            Me.columnLayoutFileName = New Global.System.Data.DataColumn("SYSM_PADRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutFileName)
            Me.columnReportFileName = New Global.System.Data.DataColumn("SYSM_LOOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportFileName)
            Me.columnExecutedDate = New Global.System.Data.DataColumn("SYSM_FECHA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutedDate)
            Me.columnExecutedBy = New Global.System.Data.DataColumn("SYSM_PADRECODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutedBy)
            Me.columnExecutedConcepto = New Global.System.Data.DataColumn("SYSM_IDIOMA_INGLES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutedConcepto)
            Me.columnExecutedResultado = New Global.System.Data.DataColumn("SYSM_ACCIONESPECIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutedResultado)
            Me.columnURLRepx = New Global.System.Data.DataColumn("SYSM_TITULO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLRepx)
            Me.columnURLLayout = New Global.System.Data.DataColumn("SYSM_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLLayout)
            Me.columnIDIcon = New Global.System.Data.DataColumn("SYSM_RANGO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDIcon)
            Me.columnAskSucursal = New Global.System.Data.DataColumn("SYSM_ACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskSucursal)
            Me.columnAskCliente = New Global.System.Data.DataColumn("SYSM_CARGOINICIAL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskCliente)
            Me.columnAskProveedor = New Global.System.Data.DataColumn("SYSM_EXPANDIDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskProveedor)
            Me.columnAskArea = New Global.System.Data.DataColumn("SYSM_SOLOLECTURA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskArea)
            Me.columnGrupo = New Global.System.Data.DataColumn("SYSM_SDONAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnTipoReporteador = New Global.System.Data.DataColumn(Nothing, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoReporteador)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDMenu}, true))
            Me.columnIDMenu.AllowDBNull = false
            Me.columnIDMenu.Unique = true
        End Sub
        
        Private columnIDMenu As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnSeccion As Global.System.Data.DataColumn
        
        Private columnNombreMenu As Global.System.Data.DataColumn
        
        Private columnQueryID As Global.System.Data.DataColumn
        
        Private columnAskFechas As Global.System.Data.DataColumn
        
        Private columnAskFecha As Global.System.Data.DataColumn
        
        Private columnAskCatalogoProducto As Global.System.Data.DataColumn
        
        Private columnAskCatalogos1 As Global.System.Data.DataColumn
        
        Private columnAskInputBox As Global.System.Data.DataColumn
        
        Private columnCatalogos1_Tipo As Global.System.Data.DataColumn
        
        Private columnCatalogos1_BindingFilter As Global.System.Data.DataColumn
        
        Private columnCatalogos1_FriendlyName As Global.System.Data.DataColumn
        
        Private columnCatalogoProducto_Tipo As Global.System.Data.DataColumn
        
        Private columnCatalogoProducto_BindingFilter As Global.System.Data.DataColumn
        
        Private columnCatalogoProducto_FriendlyName As Global.System.Data.DataColumn
        
        Private columnInputBoxStr As Global.System.Data.DataColumn
        
        Private columnSQLWhere As Global.System.Data.DataColumn
        
        Private columnVBCode As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnReportFile As Global.System.Data.DataColumn
        
        Private columnReportVersio As Global.System.Data.DataColumn
        
        Private columnLayoutXML As Global.System.Data.DataColumn
        
        Private columnLayoutVersion As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnIDSistema As Global.System.Data.DataColumn
        
        Private columnLayoutFileName As Global.System.Data.DataColumn
        
        Private columnReportFileName As Global.System.Data.DataColumn
        
        Private columnExecutedDate As Global.System.Data.DataColumn
        
        Private columnExecutedBy As Global.System.Data.DataColumn
        
        Private columnExecutedConcepto As Global.System.Data.DataColumn
        
        Private columnExecutedResultado As Global.System.Data.DataColumn
        
        Private columnURLRepx As Global.System.Data.DataColumn
        
        Private columnURLLayout As Global.System.Data.DataColumn
        
        Private columnIDIcon As Global.System.Data.DataColumn
        
        Private columnAskSucursal As Global.System.Data.DataColumn
        
        Private columnAskCliente As Global.System.Data.DataColumn
        
        Private columnAskProveedor As Global.System.Data.DataColumn
        
        Private columnAskArea As Global.System.Data.DataColumn
        
        Private columnGrupo As Global.System.Data.DataColumn
        
        Private columnTipoReporteador As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDIconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDIcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AskSucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskSucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AskClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AskProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskProveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AskAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAskArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoReporteadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoReporteador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SystemMenuRow
            Get
                Return CType(Me.Rows(index),SystemMenuRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanging As SystemMenuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowChanged As SystemMenuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As SystemMenuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As SystemMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSystemMenuRow(ByVal row As SystemMenuRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSystemMenuRow( _
                    ByVal IDMenu As Integer,  _
                    ByVal Area As String,  _
                    ByVal Seccion As String,  _
                    ByVal NombreMenu As String,  _
                    ByVal QueryID As Integer,  _
                    ByVal AskFechas As Boolean,  _
                    ByVal AskFecha As Boolean,  _
                    ByVal AskCatalogoProducto As Boolean,  _
                    ByVal AskCatalogos1 As Boolean,  _
                    ByVal AskInputBox As Boolean,  _
                    ByVal Catalogos1_Tipo As Integer,  _
                    ByVal Catalogos1_BindingFilter As String,  _
                    ByVal Catalogos1_FriendlyName As String,  _
                    ByVal CatalogoProducto_Tipo As Integer,  _
                    ByVal CatalogoProducto_BindingFilter As String,  _
                    ByVal CatalogoProducto_FriendlyName As String,  _
                    ByVal InputBoxStr As String,  _
                    ByVal SQLWhere As String,  _
                    ByVal VBCode As String,  _
                    ByVal Descripcion As String,  _
                    ByVal ReportFile As Byte(),  _
                    ByVal ReportVersio As Double,  _
                    ByVal LayoutXML As Byte(),  _
                    ByVal LayoutVersion As Double,  _
                    ByVal NumeroDocumento As String,  _
                    ByVal IDSistema As String,  _
                    ByVal LayoutFileName As String,  _
                    ByVal ReportFileName As String,  _
                    ByVal ExecutedDate As Date,  _
                    ByVal ExecutedBy As String,  _
                    ByVal ExecutedConcepto As String,  _
                    ByVal ExecutedResultado As String,  _
                    ByVal URLRepx As String,  _
                    ByVal URLLayout As String,  _
                    ByVal IDIcon As Integer,  _
                    ByVal AskSucursal As Boolean,  _
                    ByVal AskCliente As Boolean,  _
                    ByVal AskProveedor As Boolean,  _
                    ByVal AskArea As Boolean,  _
                    ByVal Grupo As String,  _
                    ByVal TipoReporteador As String) As SystemMenuRow
            Dim rowSystemMenuRow As SystemMenuRow = CType(Me.NewRow,SystemMenuRow)
            Dim columnValuesArray() As Object = New Object() {IDMenu, Area, Seccion, NombreMenu, QueryID, AskFechas, AskFecha, AskCatalogoProducto, AskCatalogos1, AskInputBox, Catalogos1_Tipo, Catalogos1_BindingFilter, Catalogos1_FriendlyName, CatalogoProducto_Tipo, CatalogoProducto_BindingFilter, CatalogoProducto_FriendlyName, InputBoxStr, SQLWhere, VBCode, Descripcion, ReportFile, ReportVersio, LayoutXML, LayoutVersion, NumeroDocumento, IDSistema, LayoutFileName, ReportFileName, ExecutedDate, ExecutedBy, ExecutedConcepto, ExecutedResultado, URLRepx, URLLayout, IDIcon, AskSucursal, AskCliente, AskProveedor, AskArea, Grupo, TipoReporteador}
            rowSystemMenuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSystemMenuRow)
            Return rowSystemMenuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDMenu(ByVal IDMenu As Integer) As SystemMenuRow
            Return CType(Me.Rows.Find(New Object() {IDMenu}),SystemMenuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _SystemMenuDataTable = CType(MyBase.Clone,_SystemMenuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _SystemMenuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDMenu = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1353880))
            Me.columnArea = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(248209))
            Me.columnSeccion = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(588627))
            Me.columnNombreMenu = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1353893))
            Me.columnQueryID = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(803579))
            Me.columnAskFechas = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1353914))
            Me.columnAskFecha = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1353933))
            Me.columnAskCatalogoProducto = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1353950))
            Me.columnAskCatalogos1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1353989))
            Me.columnAskInputBox = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354016))
            Me.columnCatalogos1_Tipo = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354039))
            Me.columnCatalogos1_BindingFilter = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354070))
            Me.columnCatalogos1_FriendlyName = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354119))
            Me.columnCatalogoProducto_Tipo = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354166))
            Me.columnCatalogoProducto_BindingFilter = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354209))
            Me.columnCatalogoProducto_FriendlyName = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354270))
            Me.columnInputBoxStr = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354329))
            Me.columnSQLWhere = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354352))
            Me.columnVBCode = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(52257))
            Me.columnDescripcion = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(288372))
            Me.columnReportFile = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354369))
            Me.columnReportVersio = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354390))
            Me.columnLayoutXML = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354415))
            Me.columnLayoutVersion = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354434))
            Me.columnNumeroDocumento = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(59883))
            Me.columnIDSistema = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354461))
            Me.columnLayoutFileName = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354480))
            Me.columnReportFileName = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354509))
            Me.columnExecutedDate = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354538))
            Me.columnExecutedBy = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354563))
            Me.columnExecutedConcepto = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354584))
            Me.columnExecutedResultado = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354617))
            Me.columnURLRepx = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354652))
            Me.columnURLLayout = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354667))
            Me.columnIDIcon = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354686))
            Me.columnAskSucursal = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354699))
            Me.columnAskCliente = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354722))
            Me.columnAskProveedor = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354743))
            Me.columnAskArea = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354768))
            Me.columnGrupo = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(51948))
            Me.columnTipoReporteador = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1354783))
        End Sub
        
    End Class
    
    Partial Public Class MovimientosBancosDataTable
        Inherits Global.System.Data.TypedTableBase(Of BankMovementRow)
        
        Private columnCODIGO_BANCO_MOV As Global.System.Data.DataColumn
        
        Private columnNOMBRE_BANCO_MOV As Global.System.Data.DataColumn
        
        Private columnCODIGO_MOV As Global.System.Data.DataColumn
        
        Private columnVENCIMIENTO_MOV As Global.System.Data.DataColumn
        
        Private columnCIERRE_MOV As Global.System.Data.DataColumn
        
        Private columnBENEFICIARIO_MOV As Global.System.Data.DataColumn
        
        Private columnGenerar_Codigo_MOV As Global.System.Data.DataColumn
        
        Private columnCOMENTARIO As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "MovimientosBancos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property CODIGO_BANCO_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO_BANCO_MOV
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_BANCO_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_BANCO_MOV
            End Get
        End Property
        
        Public ReadOnly Property CODIGO_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO_MOV
            End Get
        End Property
        
        Public ReadOnly Property VENCIMIENTO_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENCIMIENTO_MOV
            End Get
        End Property
        
        Public ReadOnly Property CIERRE_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIERRE_MOV
            End Get
        End Property
        
        Public ReadOnly Property BENEFICIARIO_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBENEFICIARIO_MOV
            End Get
        End Property
        
        Public ReadOnly Property Generar_Codigo_MOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenerar_Codigo_MOV
            End Get
        End Property
        
        Public ReadOnly Property COMENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMENTARIO
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As BankMovementRow
            Get
                Return CType(Me.Rows(index),BankMovementRow)
            End Get
        End Property
        
        Public Function NewBankMovementRow() As BankMovementRow
            Return CType(Me.NewRow,BankMovementRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MovimientosBancosDataTable = CType(MyBase.Clone,MovimientosBancosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MovimientosBancosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnCODIGO_BANCO_MOV = MyBase.Columns("CODIGO_BANCO_MOV")
            Me.columnNOMBRE_BANCO_MOV = MyBase.Columns("NOMBRE_BANCO_MOV")
            Me.columnCODIGO_MOV = MyBase.Columns("CODIGO_MOV")
            Me.columnVENCIMIENTO_MOV = MyBase.Columns("VENCIMIENTO_MOV")
            Me.columnCIERRE_MOV = MyBase.Columns("CIERRE_MOV")
            Me.columnBENEFICIARIO_MOV = MyBase.Columns("BENEFICIARIO_MOV")
            Me.columnGenerar_Codigo_MOV = MyBase.Columns("Generar_Codigo_MOV")
            Me.columnCOMENTARIO = MyBase.Columns("COMENTARIO")
        End Sub
        
        Private Sub InitClass()
            Me.columnCODIGO_BANCO_MOV = New Global.System.Data.DataColumn("CODIGO_BANCO_MOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO_BANCO_MOV)
            Me.columnNOMBRE_BANCO_MOV = New Global.System.Data.DataColumn("NOMBRE_BANCO_MOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_BANCO_MOV)
            Me.columnCODIGO_MOV = New Global.System.Data.DataColumn("CODIGO_MOV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO_MOV)
            Me.columnVENCIMIENTO_MOV = New Global.System.Data.DataColumn("VENCIMIENTO_MOV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENCIMIENTO_MOV)
            Me.columnCIERRE_MOV = New Global.System.Data.DataColumn("CIERRE_MOV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIERRE_MOV)
            Me.columnBENEFICIARIO_MOV = New Global.System.Data.DataColumn("BENEFICIARIO_MOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBENEFICIARIO_MOV)
            Me.columnGenerar_Codigo_MOV = New Global.System.Data.DataColumn("Generar_Codigo_MOV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerar_Codigo_MOV)
            Me.columnCOMENTARIO = New Global.System.Data.DataColumn("COMENTARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMENTARIO)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BankMovementRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BankMovementRow)
        End Function
    End Class
    
    Public Delegate Sub SystemMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemMenuRowChangeEvent)
    
    Public NotInheritable Class SystemMenuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SystemMenuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As SystemMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As SystemMenuRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
End Namespace
