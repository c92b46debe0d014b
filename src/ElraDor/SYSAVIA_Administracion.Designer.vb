Option Strict Off
Option Explicit On

Imports Singletons

Namespace ElraDor
Partial Friend NotInheritable Class SYSAVIA_Administracion
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (CInt(Me.DetermineSchemaSerializationMode(reader)) = PrimaryResource.GetConstant(1357840)) Then
            Me.Reset()
            Dim ds1 As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds1.ReadXml(reader)
            If (Not (ds1.Tables(SecondaryResource.GetString2(72652))) Is Nothing) Then
                Me.Tables.Add(New CamposPersonalizadosDataTable(ds1.Tables(SecondaryResource.GetString2(72652))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(745495))) Is Nothing) Then
                Me.Tables.Add(New ValoresPersonalizadosDataTable(ds1.Tables(SecondaryResource.GetString2(745495))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(223451))) Is Nothing) Then
                Me.Tables.Add(New ProveedoresDataTable(ds1.Tables(SecondaryResource.GetString2(223451))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(1612436))) Is Nothing) Then
                Me.Tables.Add(New USUARIOSDataTable(ds1.Tables(SecondaryResource.GetString2(1612436))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3270016))) Is Nothing) Then
                Me.Tables.Add(New USUARIOS_PERMISOSDataTable(ds1.Tables(SecondaryResource.GetString2(3270016))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3266157))) Is Nothing) Then
                Me.Tables.Add(New USUARIOS_FILTROSDataTable(ds1.Tables(SecondaryResource.GetString2(3266157))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3267037))) Is Nothing) Then
                Me.Tables.Add(New PERMISOSDataTable(ds1.Tables(SecondaryResource.GetString2(3267037))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(63772))) Is Nothing) Then
                Me.Tables.Add(New TiposMovimientoDataTable(ds1.Tables(SecondaryResource.GetString2(63772))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3400438))) Is Nothing) Then
                Me.Tables.Add(New ConsultasPersonalizadasDataTable(ds1.Tables(SecondaryResource.GetString2(3400438))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(228728))) Is Nothing) Then
                Me.Tables.Add(New CHEQUESDataTable(ds1.Tables(SecondaryResource.GetString2(228728))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(362130))) Is Nothing) Then
                Me.Tables.Add(New DIARIODataTable(ds1.Tables(SecondaryResource.GetString2(362130))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(72693))) Is Nothing) Then
                Me.Tables.Add(New USUARIOS_CONFIGURACIONESDataTable(ds1.Tables(SecondaryResource.GetString2(72693))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(63751))) Is Nothing) Then
                Me.Tables.Add(New SucursalesDataTable(ds1.Tables(SecondaryResource.GetString2(63751))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(745666))) Is Nothing) Then
                Me.Tables.Add(New CONFIGURACIONESDataTable(ds1.Tables(SecondaryResource.GetString2(745666))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3400485))) Is Nothing) Then
                Me.Tables.Add(New TriggersDataTable(ds1.Tables(SecondaryResource.GetString2(3400485))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3308053))) Is Nothing) Then
                Me.Tables.Add(New VENTAS_FoliosDataTable(ds1.Tables(SecondaryResource.GetString2(3308053))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3308080))) Is Nothing) Then
                Me.Tables.Add(New VENTAS_CSDDataTable(ds1.Tables(SecondaryResource.GetString2(3308080))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3273383))) Is Nothing) Then
                Me.Tables.Add(New CUENTAS1DataTable(ds1.Tables(SecondaryResource.GetString2(3273383))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3179352))) Is Nothing) Then
                Me.Tables.Add(New RRHH_JornadasDataTable(ds1.Tables(SecondaryResource.GetString2(3179352))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3367392))) Is Nothing) Then
                Me.Tables.Add(New _PortalPagesDataTable(ds1.Tables(SecondaryResource.GetString2(3367392))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3367984))) Is Nothing) Then
                Me.Tables.Add(New _PortalFilesDataTable(ds1.Tables(SecondaryResource.GetString2(3367984))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3059017))) Is Nothing) Then
                Me.Tables.Add(New _PolizasAutomaticasDataTable(ds1.Tables(SecondaryResource.GetString2(3059017))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3060033))) Is Nothing) Then
                Me.Tables.Add(New _SystemTasksDataTable(ds1.Tables(SecondaryResource.GetString2(3060033))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(2904059))) Is Nothing) Then
                Me.Tables.Add(New _SystemTriggersDataTable(ds1.Tables(SecondaryResource.GetString2(2904059))))
            End If
            If (Not (ds1.Tables(SecondaryResource.GetString2(3368555))) Is Nothing) Then
                Me.Tables.Add(New PORTAL_MenusDataTable(ds1.Tables(SecondaryResource.GetString2(3368555))))
            End If
            Me.DataSetName = ds1.DataSetName
            Me.Prefix = ds1.Prefix
            Me.Namespace = ds1.Namespace
            Me.Locale = ds1.Locale
            Me.CaseSensitive = ds1.CaseSensitive
            Me.EnforceConstraints = ds1.EnforceConstraints
            Me.Merge(ds1, PrimaryResource.GetConstant(1357844) <> 0, CType(PrimaryResource.GetConstant(1357848), Global.System.Data.MissingSchemaAction))
            Me.InitializeTables()
        Else
            Me.ReadXml(reader)
            Me.InitializeTables()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = PrimaryResource.GetConstant(1357852)
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitializeTables()
        Me.BindTables(PrimaryResource.GetConstant(1357856) <> 0)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub BindTables(ByVal initTable As Boolean)
        Me.tableCamposPersonalizados = CType(Me.Tables(SecondaryResource.GetString2(72652)),CamposPersonalizadosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCamposPersonalizados) Is Nothing) Then
                Me.tableCamposPersonalizados.InitVars
            End If
        End If
        Me.tableValoresPersonalizados = CType(Me.Tables(SecondaryResource.GetString2(745495)),ValoresPersonalizadosDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableValoresPersonalizados) Is Nothing)) Then
            Me.tableValoresPersonalizados.InitVars
        End If
        Me.tableProveedores = CType(Me.Tables(SecondaryResource.GetString2(223451)),ProveedoresDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableProveedores) Is Nothing)) Then
            Me.tableProveedores.InitVars
        End If
        Me.tableUSUARIOS = CType(Me.Tables(SecondaryResource.GetString2(1612436)),USUARIOSDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableUSUARIOS) Is Nothing)) Then
            Me.tableUSUARIOS.InitVars
        End If
        Me.tableUSUARIOS_PERMISOS = CType(Me.Tables(SecondaryResource.GetString2(3270016)),USUARIOS_PERMISOSDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableUSUARIOS_PERMISOS) Is Nothing)) Then
            Me.tableUSUARIOS_PERMISOS.InitVars
        End If
        Me.tableUSUARIOS_FILTROS = CType(Me.Tables(SecondaryResource.GetString2(3266157)),USUARIOS_FILTROSDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableUSUARIOS_FILTROS) Is Nothing)) Then
            Me.tableUSUARIOS_FILTROS.InitVars
        End If
        Me.tablePERMISOS = CType(Me.Tables(SecondaryResource.GetString2(3267037)),PERMISOSDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tablePERMISOS) Is Nothing)) Then
            Me.tablePERMISOS.InitVars
        End If
        Me.tableTiposMovimiento = CType(Me.Tables(SecondaryResource.GetString2(63772)),TiposMovimientoDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableTiposMovimiento) Is Nothing)) Then
            Me.tableTiposMovimiento.InitVars
        End If
        Me.tableConsultasPersonalizadas = CType(Me.Tables(SecondaryResource.GetString2(3400438)),ConsultasPersonalizadasDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableConsultasPersonalizadas) Is Nothing)) Then
            Me.tableConsultasPersonalizadas.InitVars
        End If
        Me.tableCHEQUES = CType(Me.Tables(SecondaryResource.GetString2(228728)),CHEQUESDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableCHEQUES) Is Nothing)) Then
            Me.tableCHEQUES.InitVars
        End If
        Me.tableDIARIO = CType(Me.Tables(SecondaryResource.GetString2(362130)),DIARIODataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableDIARIO) Is Nothing)) Then
            Me.tableDIARIO.InitVars
        End If
        Me.tableUSUARIOS_CONFIGURACIONES = CType(Me.Tables(SecondaryResource.GetString2(72693)),USUARIOS_CONFIGURACIONESDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableUSUARIOS_CONFIGURACIONES) Is Nothing)) Then
            Me.tableUSUARIOS_CONFIGURACIONES.InitVars
        End If
        Me.tableSucursales = CType(Me.Tables(SecondaryResource.GetString2(63751)),SucursalesDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableSucursales) Is Nothing)) Then
            Me.tableSucursales.InitVars
        End If
        Me.tableCONFIGURACIONES = CType(Me.Tables(SecondaryResource.GetString2(745666)),CONFIGURACIONESDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableCONFIGURACIONES) Is Nothing)) Then
            Me.tableCONFIGURACIONES.InitVars
        End If
        Me.tableTriggers = CType(Me.Tables(SecondaryResource.GetString2(3400485)),TriggersDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableTriggers) Is Nothing)) Then
            Me.tableTriggers.InitVars
        End If
        Me.tableVENTAS_Folios = CType(Me.Tables(SecondaryResource.GetString2(3308053)),VENTAS_FoliosDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableVENTAS_Folios) Is Nothing)) Then
            Me.tableVENTAS_Folios.InitVars
        End If
        Me.tableVENTAS_CSD = CType(Me.Tables(SecondaryResource.GetString2(3308080)),VENTAS_CSDDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableVENTAS_CSD) Is Nothing)) Then
            Me.tableVENTAS_CSD.InitVars
        End If
        Me.tableCUENTAS1 = CType(Me.Tables(SecondaryResource.GetString2(3273383)),CUENTAS1DataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableCUENTAS1) Is Nothing)) Then
            Me.tableCUENTAS1.InitVars
        End If
        Me.tableRRHH_Jornadas = CType(Me.Tables(SecondaryResource.GetString2(3179352)),RRHH_JornadasDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableRRHH_Jornadas) Is Nothing)) Then
            Me.tableRRHH_Jornadas.InitVars
        End If
        Me.table_PortalPages = CType(Me.Tables(SecondaryResource.GetString2(3367392)),_PortalPagesDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.table_PortalPages) Is Nothing)) Then
            Me.table_PortalPages.InitVars
        End If
        Me.table_PortalFiles = CType(Me.Tables(SecondaryResource.GetString2(3367984)),_PortalFilesDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.table_PortalFiles) Is Nothing)) Then
            Me.table_PortalFiles.InitVars
        End If
        Me.table_PolizasAutomaticas = CType(Me.Tables(SecondaryResource.GetString2(3059017)),_PolizasAutomaticasDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.table_PolizasAutomaticas) Is Nothing)) Then
            Me.table_PolizasAutomaticas.InitVars
        End If
        Me.table_SystemTasks = CType(Me.Tables(SecondaryResource.GetString2(3060033)),_SystemTasksDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.table_SystemTasks) Is Nothing)) Then
            Me.table_SystemTasks.InitVars
        End If
        Me.table_SystemTriggers = CType(Me.Tables(SecondaryResource.GetString2(2904059)),_SystemTriggersDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.table_SystemTriggers) Is Nothing)) Then
            Me.table_SystemTriggers.InitVars
        End If
        Me.tablePORTAL_Menus = CType(Me.Tables(SecondaryResource.GetString2(3368555)),PORTAL_MenusDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tablePORTAL_Menus) Is Nothing)) Then
            Me.tablePORTAL_Menus.InitVars
        End If
        Me.relationFK_USUARIOS_PERMISOS_USUARIOS = Me.Relations(SecondaryResource.GetString2(3423073))
        Me.relationFK_USUARIOS_FILTROS_USUARIOS = Me.Relations(SecondaryResource.GetString2(3423132))
        Me.relationFK_CHEQUES_TiposMovimiento = Me.Relations(SecondaryResource.GetString2(746614))
        Me.relationFK_DIARIO_CHEQUES = Me.Relations(SecondaryResource.GetString2(1524401))
        Me.relationFK_ValoresPersonalizados_CamposPersonalizados = Me.Relations(SecondaryResource.GetString2(746250))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub CreateTablesAndRelations()
        Me.DataSetName = SecondaryResource.GetString2(2904090)
        Me.Prefix = ""
        Me.Namespace = SecondaryResource.GetString2(746820)
        Me.EnforceConstraints = PrimaryResource.GetConstant(1357860) <> 0
        Me.SchemaSerializationMode = CType(PrimaryResource.GetConstant(1357864), Global.System.Data.SchemaSerializationMode)
        Me.tableCamposPersonalizados = New CamposPersonalizadosDataTable()
        Me.Tables.Add(Me.tableCamposPersonalizados)
        Me.tableValoresPersonalizados = New ValoresPersonalizadosDataTable()
        Me.Tables.Add(Me.tableValoresPersonalizados)
        Me.tableProveedores = New ProveedoresDataTable()
        Me.Tables.Add(Me.tableProveedores)
        Me.tableUSUARIOS = New USUARIOSDataTable()
        Me.Tables.Add(Me.tableUSUARIOS)
        Me.tableUSUARIOS_PERMISOS = New USUARIOS_PERMISOSDataTable()
        Me.Tables.Add(Me.tableUSUARIOS_PERMISOS)
        Me.tableUSUARIOS_FILTROS = New USUARIOS_FILTROSDataTable()
        Me.Tables.Add(Me.tableUSUARIOS_FILTROS)
        Me.tablePERMISOS = New PERMISOSDataTable()
        Me.Tables.Add(Me.tablePERMISOS)
        Me.tableTiposMovimiento = New TiposMovimientoDataTable()
        Me.Tables.Add(Me.tableTiposMovimiento)
        Me.tableConsultasPersonalizadas = New ConsultasPersonalizadasDataTable()
        Me.Tables.Add(Me.tableConsultasPersonalizadas)
        Me.tableCHEQUES = New CHEQUESDataTable()
        Me.Tables.Add(Me.tableCHEQUES)
        Me.tableDIARIO = New DIARIODataTable()
        Me.Tables.Add(Me.tableDIARIO)
        Me.tableUSUARIOS_CONFIGURACIONES = New USUARIOS_CONFIGURACIONESDataTable()
        Me.Tables.Add(Me.tableUSUARIOS_CONFIGURACIONES)
        Me.tableSucursales = New SucursalesDataTable()
        Me.Tables.Add(Me.tableSucursales)
        Me.tableCONFIGURACIONES = New CONFIGURACIONESDataTable()
        Me.Tables.Add(Me.tableCONFIGURACIONES)
        Me.tableTriggers = New TriggersDataTable()
        Me.Tables.Add(Me.tableTriggers)
        Me.tableVENTAS_Folios = New VENTAS_FoliosDataTable()
        Me.Tables.Add(Me.tableVENTAS_Folios)
        Me.tableVENTAS_CSD = New VENTAS_CSDDataTable()
        Me.Tables.Add(Me.tableVENTAS_CSD)
        Me.tableCUENTAS1 = New CUENTAS1DataTable()
        Me.Tables.Add(Me.tableCUENTAS1)
        Me.tableRRHH_Jornadas = New RRHH_JornadasDataTable()
        Me.Tables.Add(Me.tableRRHH_Jornadas)
        Me.table_PortalPages = New _PortalPagesDataTable()
        Me.Tables.Add(Me.table_PortalPages)
        Me.table_PortalFiles = New _PortalFilesDataTable()
        Me.Tables.Add(Me.table_PortalFiles)
        Me.table_PolizasAutomaticas = New _PolizasAutomaticasDataTable()
        Me.Tables.Add(Me.table_PolizasAutomaticas)
        Me.table_SystemTasks = New _SystemTasksDataTable()
        Me.Tables.Add(Me.table_SystemTasks)
        Me.table_SystemTriggers = New _SystemTriggersDataTable()
        Me.Tables.Add(Me.table_SystemTriggers)
        Me.tablePORTAL_Menus = New PORTAL_MenusDataTable()
        Me.Tables.Add(Me.tablePORTAL_Menus)
        Dim relationName As String = SecondaryResource.GetString2(3423073)
        Dim parentColumns As Global.System.Data.DataColumn() = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357868) - 1) {}
        parentColumns(PrimaryResource.GetConstant(1357872)) = Me.tableUSUARIOS.Id_UsuarioColumn
        Dim childColumns As Global.System.Data.DataColumn() = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357876) - 1) {}
        childColumns(PrimaryResource.GetConstant(1357880)) = Me.tableUSUARIOS_PERMISOS.Id_UsuarioColumn
        Me.relationFK_USUARIOS_PERMISOS_USUARIOS = New Global.System.Data.DataRelation(relationName, parentColumns, childColumns, PrimaryResource.GetConstant(1357884) <> 0)
        Me.Relations.Add(Me.relationFK_USUARIOS_PERMISOS_USUARIOS)
        relationName = SecondaryResource.GetString2(3423132)
        parentColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357888) - 1) {}
        parentColumns(PrimaryResource.GetConstant(1357892)) = Me.tableUSUARIOS.Id_UsuarioColumn
        childColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357896) - 1) {}
        childColumns(PrimaryResource.GetConstant(1357900)) = Me.tableUSUARIOS_FILTROS.Id_UsuarioColumn
        Me.relationFK_USUARIOS_FILTROS_USUARIOS = New Global.System.Data.DataRelation(relationName, parentColumns, childColumns, PrimaryResource.GetConstant(1357904) <> 0)
        Me.Relations.Add(Me.relationFK_USUARIOS_FILTROS_USUARIOS)
        relationName = SecondaryResource.GetString2(746614)
        parentColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357908) - 1) {}
        parentColumns(PrimaryResource.GetConstant(1357912)) = Me.tableTiposMovimiento.IdColumn
        childColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357916) - 1) {}
        childColumns(PrimaryResource.GetConstant(1357920)) = Me.tableCHEQUES.Id_Tipo_MovimientoColumn
        Me.relationFK_CHEQUES_TiposMovimiento = New Global.System.Data.DataRelation(relationName, parentColumns, childColumns, PrimaryResource.GetConstant(1357924) <> 0)
        Me.Relations.Add(Me.relationFK_CHEQUES_TiposMovimiento)
        relationName = SecondaryResource.GetString2(1524401)
        parentColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357928) - 1) {}
        parentColumns(PrimaryResource.GetConstant(1357932)) = Me.tableCHEQUES.Id_ChequeColumn
        childColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357936) - 1) {}
        childColumns(PrimaryResource.GetConstant(1357940)) = Me.tableDIARIO.Id_ChequeColumn
        Me.relationFK_DIARIO_CHEQUES = New Global.System.Data.DataRelation(relationName, parentColumns, childColumns, PrimaryResource.GetConstant(1357944) <> 0)
        Me.Relations.Add(Me.relationFK_DIARIO_CHEQUES)
        relationName = SecondaryResource.GetString2(746250)
        parentColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357948) - 1) {}
        parentColumns(PrimaryResource.GetConstant(1357952)) = Me.tableCamposPersonalizados.ClaveColumn
        childColumns = New Global.System.Data.DataColumn(PrimaryResource.GetConstant(1357956) - 1) {}
        childColumns(PrimaryResource.GetConstant(1357960)) = Me.tableValoresPersonalizados.ClaveColumn
        Me.relationFK_ValoresPersonalizados_CamposPersonalizados = New Global.System.Data.DataRelation(relationName, parentColumns, childColumns, PrimaryResource.GetConstant(1357964) <> 0)
        Me.Relations.Add(Me.relationFK_ValoresPersonalizados_CamposPersonalizados)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCamposPersonalizados() As Boolean
        Return PrimaryResource.GetConstant(1357968) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeValoresPersonalizados() As Boolean
        Return PrimaryResource.GetConstant(1357972) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProveedores() As Boolean
        Return PrimaryResource.GetConstant(1357976) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUSUARIOS() As Boolean
        Return PrimaryResource.GetConstant(1357980) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUSUARIOS_PERMISOS() As Boolean
        Return PrimaryResource.GetConstant(1357984) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUSUARIOS_FILTROS() As Boolean
        Return PrimaryResource.GetConstant(1357988) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePERMISOS() As Boolean
        Return PrimaryResource.GetConstant(1357992) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTiposMovimiento() As Boolean
        Return PrimaryResource.GetConstant(1357996) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeConsultasPersonalizadas() As Boolean
        Return PrimaryResource.GetConstant(1358000) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCHEQUES() As Boolean
        Return PrimaryResource.GetConstant(1358004) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDIARIO() As Boolean
        Return PrimaryResource.GetConstant(1358008) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUSUARIOS_CONFIGURACIONES() As Boolean
        Return PrimaryResource.GetConstant(1358012) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSucursales() As Boolean
        Return PrimaryResource.GetConstant(1358016) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCONFIGURACIONES() As Boolean
        Return PrimaryResource.GetConstant(1358020) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTriggers() As Boolean
        Return PrimaryResource.GetConstant(1358024) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVENTAS_Folios() As Boolean
        Return PrimaryResource.GetConstant(1358028) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVENTAS_CSD() As Boolean
        Return PrimaryResource.GetConstant(1358032) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCUENTAS1() As Boolean
        Return PrimaryResource.GetConstant(1358036) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRRHH_Jornadas() As Boolean
        Return PrimaryResource.GetConstant(1358040) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePortalPages() As Boolean
        Return PrimaryResource.GetConstant(1358044) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePortalFiles() As Boolean
        Return PrimaryResource.GetConstant(1358048) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePolizasAutomaticas() As Boolean
        Return PrimaryResource.GetConstant(1358052) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSystemTasks() As Boolean
        Return PrimaryResource.GetConstant(1358056) <> 0
    End Function
End Class
End Namespace
