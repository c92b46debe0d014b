Option Strict Off
Option Explicit On

Namespace ElraDor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Auditoria_DS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Auditoria_DS
    Inherits Global.System.Data.DataSet
    
    Private tableUniverso As UniversoDataTable
    
    Private tableAUDITORIA_Proyectos As AUDITORIA_ProyectosDataTable
    
    Private tableAUDITORIA_Roles As AUDITORIA_RolesDataTable
    
    Private tableAUDITORIA_Muestras As AUDITORIA_MuestrasDataTable
    
    Private tableAUDITORIA_Pruebas As AUDITORIA_PruebasDataTable
    
    Private tableResumenProyecto As ResumenProyectoDataTable
    
    Private tableDetalleCuenta As DetalleCuentaDataTable
    
    Private tableDetalleComprobantes As DetalleComprobantesDataTable
    
    Private tableAUDITORIA_Muestras_UUID As AUDITORIA_Muestras_UUIDDataTable
    
    Private tableAUDITORIA_TiposPrueba As AUDITORIA_TiposPruebaDataTable
    
    Private tableComprobantes_Diario As Comprobantes_DiarioDataTable
    
    Private tableDocumentosDetalle As DocumentosDetalleDataTable
    
    Private relationFK_AUDITORIA_Roles_AUDITORIA_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_AUDITORIA_Muestras_AUDITORIA_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_AUDITORIA_Pruebas_AUDITORIA_Muestras As Global.System.Data.DataRelation
    
    Private relationFK_AUDITORIA_Pruebas_AUDITORIA_Muestras1 As Global.System.Data.DataRelation
    
    Private relationFK_AUDITORIA_Muestras_AUDITORIA_Proyectos1 As Global.System.Data.DataRelation
    
    Private relationFK_AUDITORIA_Pruebas_AUDITORIA_TiposPrueba As Global.System.Data.DataRelation
    
    Private relationAUDITORIA_Muestras_Comprobantes_Diario As Global.System.Data.DataRelation
    
    Private relationAUDITORIA_Muestras_DocumentosDetalle As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Universo")) Is Nothing) Then
                MyBase.Tables.Add(New UniversoDataTable(ds.Tables("Universo")))
            End If
            If (Not (ds.Tables("AUDITORIA_Proyectos")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_ProyectosDataTable(ds.Tables("AUDITORIA_Proyectos")))
            End If
            If (Not (ds.Tables("AUDITORIA_Roles")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_RolesDataTable(ds.Tables("AUDITORIA_Roles")))
            End If
            If (Not (ds.Tables("AUDITORIA_Muestras")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_MuestrasDataTable(ds.Tables("AUDITORIA_Muestras")))
            End If
            If (Not (ds.Tables("AUDITORIA_Pruebas")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_PruebasDataTable(ds.Tables("AUDITORIA_Pruebas")))
            End If
            If (Not (ds.Tables("ResumenProyecto")) Is Nothing) Then
                MyBase.Tables.Add(New ResumenProyectoDataTable(ds.Tables("ResumenProyecto")))
            End If
            If (Not (ds.Tables("DetalleCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleCuentaDataTable(ds.Tables("DetalleCuenta")))
            End If
            If (Not (ds.Tables("DetalleComprobantes")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleComprobantesDataTable(ds.Tables("DetalleComprobantes")))
            End If
            If (Not (ds.Tables("AUDITORIA_Muestras_UUID")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_Muestras_UUIDDataTable(ds.Tables("AUDITORIA_Muestras_UUID")))
            End If
            If (Not (ds.Tables("AUDITORIA_TiposPrueba")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_TiposPruebaDataTable(ds.Tables("AUDITORIA_TiposPrueba")))
            End If
            If (Not (ds.Tables("Comprobantes_Diario")) Is Nothing) Then
                MyBase.Tables.Add(New Comprobantes_DiarioDataTable(ds.Tables("Comprobantes_Diario")))
            End If
            If (Not (ds.Tables("DocumentosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosDetalleDataTable(ds.Tables("DocumentosDetalle")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitTables
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Universo() As UniversoDataTable
        Get
            Return Me.tableUniverso
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUDITORIA_Proyectos() As AUDITORIA_ProyectosDataTable
        Get
            Return Me.tableAUDITORIA_Proyectos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUDITORIA_Roles() As AUDITORIA_RolesDataTable
        Get
            Return Me.tableAUDITORIA_Roles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUDITORIA_Muestras() As AUDITORIA_MuestrasDataTable
        Get
            Return Me.tableAUDITORIA_Muestras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUDITORIA_Pruebas() As AUDITORIA_PruebasDataTable
        Get
            Return Me.tableAUDITORIA_Pruebas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResumenProyecto() As ResumenProyectoDataTable
        Get
            Return Me.tableResumenProyecto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetalleCuenta() As DetalleCuentaDataTable
        Get
            Return Me.tableDetalleCuenta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetalleComprobantes() As DetalleComprobantesDataTable
        Get
            Return Me.tableDetalleComprobantes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUDITORIA_Muestras_UUID() As AUDITORIA_Muestras_UUIDDataTable
        Get
            Return Me.tableAUDITORIA_Muestras_UUID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUDITORIA_TiposPrueba() As AUDITORIA_TiposPruebaDataTable
        Get
            Return Me.tableAUDITORIA_TiposPrueba
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comprobantes_Diario() As Comprobantes_DiarioDataTable
        Get
            Return Me.tableComprobantes_Diario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentosDetalle() As DocumentosDetalleDataTable
        Get
            Return Me.tableDocumentosDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Auditoria_DS = CType(MyBase.Clone,Auditoria_DS)
        cln.InitTables
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Universo")) Is Nothing) Then
                MyBase.Tables.Add(New UniversoDataTable(ds.Tables("Universo")))
            End If
            If (Not (ds.Tables("AUDITORIA_Proyectos")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_ProyectosDataTable(ds.Tables("AUDITORIA_Proyectos")))
            End If
            If (Not (ds.Tables("AUDITORIA_Roles")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_RolesDataTable(ds.Tables("AUDITORIA_Roles")))
            End If
            If (Not (ds.Tables("AUDITORIA_Muestras")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_MuestrasDataTable(ds.Tables("AUDITORIA_Muestras")))
            End If
            If (Not (ds.Tables("AUDITORIA_Pruebas")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_PruebasDataTable(ds.Tables("AUDITORIA_Pruebas")))
            End If
            If (Not (ds.Tables("ResumenProyecto")) Is Nothing) Then
                MyBase.Tables.Add(New ResumenProyectoDataTable(ds.Tables("ResumenProyecto")))
            End If
            If (Not (ds.Tables("DetalleCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleCuentaDataTable(ds.Tables("DetalleCuenta")))
            End If
            If (Not (ds.Tables("DetalleComprobantes")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleComprobantesDataTable(ds.Tables("DetalleComprobantes")))
            End If
            If (Not (ds.Tables("AUDITORIA_Muestras_UUID")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_Muestras_UUIDDataTable(ds.Tables("AUDITORIA_Muestras_UUID")))
            End If
            If (Not (ds.Tables("AUDITORIA_TiposPrueba")) Is Nothing) Then
                MyBase.Tables.Add(New AUDITORIA_TiposPruebaDataTable(ds.Tables("AUDITORIA_TiposPrueba")))
            End If
            If (Not (ds.Tables("Comprobantes_Diario")) Is Nothing) Then
                MyBase.Tables.Add(New Comprobantes_DiarioDataTable(ds.Tables("Comprobantes_Diario")))
            End If
            If (Not (ds.Tables("DocumentosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosDetalleDataTable(ds.Tables("DocumentosDetalle")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitTables
        Else
            Me.ReadXml(reader)
            Me.InitTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitTables()
        Me.InitTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitTables(ByVal initTable As Boolean)
        Me.tableUniverso = CType(MyBase.Tables("Universo"),UniversoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUniverso) Is Nothing) Then
                Me.tableUniverso.InitVars
            End If
        End If
        Me.tableAUDITORIA_Proyectos = CType(MyBase.Tables("AUDITORIA_Proyectos"),AUDITORIA_ProyectosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUDITORIA_Proyectos) Is Nothing) Then
                Me.tableAUDITORIA_Proyectos.InitVars
            End If
        End If
        Me.tableAUDITORIA_Roles = CType(MyBase.Tables("AUDITORIA_Roles"),AUDITORIA_RolesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUDITORIA_Roles) Is Nothing) Then
                Me.tableAUDITORIA_Roles.InitVars
            End If
        End If
        Me.tableAUDITORIA_Muestras = CType(MyBase.Tables("AUDITORIA_Muestras"),AUDITORIA_MuestrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUDITORIA_Muestras) Is Nothing) Then
                Me.tableAUDITORIA_Muestras.InitVars
            End If
        End If
        Me.tableAUDITORIA_Pruebas = CType(MyBase.Tables("AUDITORIA_Pruebas"),AUDITORIA_PruebasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUDITORIA_Pruebas) Is Nothing) Then
                Me.tableAUDITORIA_Pruebas.InitVars
            End If
        End If
        Me.tableResumenProyecto = CType(MyBase.Tables("ResumenProyecto"),ResumenProyectoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumenProyecto) Is Nothing) Then
                Me.tableResumenProyecto.InitVars
            End If
        End If
        Me.tableDetalleCuenta = CType(MyBase.Tables("DetalleCuenta"),DetalleCuentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleCuenta) Is Nothing) Then
                Me.tableDetalleCuenta.InitVars
            End If
        End If
        Me.tableDetalleComprobantes = CType(MyBase.Tables("DetalleComprobantes"),DetalleComprobantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleComprobantes) Is Nothing) Then
                Me.tableDetalleComprobantes.InitVars
            End If
        End If
        Me.tableAUDITORIA_Muestras_UUID = CType(MyBase.Tables("AUDITORIA_Muestras_UUID"),AUDITORIA_Muestras_UUIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUDITORIA_Muestras_UUID) Is Nothing) Then
                Me.tableAUDITORIA_Muestras_UUID.InitVars
            End If
        End If
        Me.tableAUDITORIA_TiposPrueba = CType(MyBase.Tables("AUDITORIA_TiposPrueba"),AUDITORIA_TiposPruebaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUDITORIA_TiposPrueba) Is Nothing) Then
                Me.tableAUDITORIA_TiposPrueba.InitVars
            End If
        End If
        Me.tableComprobantes_Diario = CType(MyBase.Tables("Comprobantes_Diario"),Comprobantes_DiarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprobantes_Diario) Is Nothing) Then
                Me.tableComprobantes_Diario.InitVars
            End If
        End If
        Me.tableDocumentosDetalle = CType(MyBase.Tables("DocumentosDetalle"),DocumentosDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentosDetalle) Is Nothing) Then
                Me.tableDocumentosDetalle.InitVars
            End If
        End If
        Me.relationFK_AUDITORIA_Roles_AUDITORIA_Proyectos = Me.Relations("FK_AUDITORIA_Roles_AUDITORIA_Proyectos")
        Me.relationFK_AUDITORIA_Muestras_AUDITORIA_Proyectos = Me.Relations("FK_AUDITORIA_Muestras_AUDITORIA_Proyectos")
        Me.relationFK_AUDITORIA_Pruebas_AUDITORIA_Muestras = Me.Relations("FK_AUDITORIA_Pruebas_AUDITORIA_Muestras")
        Me.relationFK_AUDITORIA_Pruebas_AUDITORIA_Muestras1 = Me.Relations("FK_AUDITORIA_Pruebas_AUDITORIA_Muestras1")
        Me.relationFK_AUDITORIA_Muestras_AUDITORIA_Proyectos1 = Me.Relations("FK_AUDITORIA_Muestras_AUDITORIA_Proyectos1")
        Me.relationFK_AUDITORIA_Pruebas_AUDITORIA_TiposPrueba = Me.Relations("FK_AUDITORIA_Pruebas_AUDITORIA_TiposPrueba")
        Me.relationAUDITORIA_Muestras_Comprobantes_Diario = Me.Relations("AUDITORIA_Muestras_Comprobantes_Diario")
        Me.relationAUDITORIA_Muestras_DocumentosDetalle = Me.Relations("AUDITORIA_Muestras_DocumentosDetalle")
    End Sub
    
    
    Private Sub InitClass()
        Me.DataSetName = "Auditoria_DS"
        Me.tableUniverso = New UniversoDataTable()
        MyBase.Tables.Add(Me.tableUniverso)
        Me.tableAUDITORIA_Proyectos = New AUDITORIA_ProyectosDataTable()
        MyBase.Tables.Add(Me.tableAUDITORIA_Proyectos)
        Me.tableAUDITORIA_Roles = New AUDITORIA_RolesDataTable()
        MyBase.Tables.Add(Me.tableAUDITORIA_Roles)
        Me.tableAUDITORIA_Muestras = New AUDITORIA_MuestrasDataTable()
        MyBase.Tables.Add(Me.tableAUDITORIA_Muestras)
        Me.tableAUDITORIA_Pruebas = New AUDITORIA_PruebasDataTable()
        MyBase.Tables.Add(Me.tableAUDITORIA_Pruebas)
        Me.tableResumenProyecto = New ResumenProyectoDataTable()
        MyBase.Tables.Add(Me.tableResumenProyecto)
        Me.tableDetalleCuenta = New DetalleCuentaDataTable()
        MyBase.Tables.Add(Me.tableDetalleCuenta)
        Me.tableDetalleComprobantes = New DetalleComprobantesDataTable()
        MyBase.Tables.Add(Me.tableDetalleComprobantes)
        Me.tableAUDITORIA_Muestras_UUID = New AUDITORIA_Muestras_UUIDDataTable()
        MyBase.Tables.Add(Me.tableAUDITORIA_Muestras_UUID)
        Me.tableAUDITORIA_TiposPrueba = New AUDITORIA_TiposPruebaDataTable()
        MyBase.Tables.Add(Me.tableAUDITORIA_TiposPrueba)
        Me.tableComprobantes_Diario = New Comprobantes_DiarioDataTable()
        MyBase.Tables.Add(Me.tableComprobantes_Diario)
        Me.tableDocumentosDetalle = New DocumentosDetalleDataTable()
        MyBase.Tables.Add(Me.tableDocumentosDetalle)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitTables
        End If
    End Sub
    
    Partial Public Class DetalleCuentaDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DetalleCuenta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Friend Sub InitVars()
            Me.columnFechaRevisado = MyBase.Columns("FechaRevisado")
            Me.columnRevisadoPor = MyBase.Columns("RevisadoPor")
            Me.columnSupervisadoPor = MyBase.Columns("SupervisadoPor")
            Me.columnIDDiario = MyBase.Columns("IDDiario")
            Me.columnIDCheque = MyBase.Columns("IDCheque")
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnDebe = MyBase.Columns("Debe")
            Me.columnHaber = MyBase.Columns("Haber")
            Me.columnConceptoAdic = MyBase.Columns("ConceptoAdic")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnBeneficiario = MyBase.Columns("Beneficiario")
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnNumeroCheque = MyBase.Columns("NumeroCheque")
            Me.columnFechaAutorizado = MyBase.Columns("FechaAutorizado")
            Me.columnFechaFirmado = MyBase.Columns("FechaFirmado")
            Me.columnFechaCobrado = MyBase.Columns("FechaCobrado")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPolNum = MyBase.Columns("PolNum")
            Me.columnNombreMovimiento = MyBase.Columns("NombreMovimiento")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnAutorizadoPor = MyBase.Columns("AutorizadoPor")
            Me.columnIDAuditoria = MyBase.Columns("IDAuditoria")
            Me.columnFechaPoliza = MyBase.Columns("FechaPoliza")
            Me.columnIDAuditoriaProyecto = MyBase.Columns("IDAuditoriaProyecto")
            Me.columnNombreCuenta = MyBase.Columns("NombreCuenta")
            Me.columnSaldo12 = MyBase.Columns("Saldo12")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnNombreSucursal = MyBase.Columns("NombreSucursal")
        End Sub
    End Class
    
    Public Delegate Sub DetalleCuentaRowChangeEventHandler(ByVal sender As Object, ByVal e As DetalleCuentaRowChangeEvent)
    
    Public NotInheritable Class DetalleCuentaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DetalleCuentaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DetalleCuentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DetalleCuentaRow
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
    
    Public NotInheritable Class DetalleCuentaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetalleCuenta As DetalleCuentaDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetalleCuenta = CType(Me.Table,DetalleCuentaDataTable)
        End Sub
    End Class
    
    Partial Public Class DetalleComprobantesDataTable
        
        Private columnExonerEmail As Global.System.Data.DataColumn
        
        Private columnExonerMotivo As Global.System.Data.DataColumn
        
        Private columnExonerOC As Global.System.Data.DataColumn
        
        Private columnExonerDescripcion As Global.System.Data.DataColumn
        
        Private columnExonerDocSustancial As Global.System.Data.DataColumn
        
        Private columnExonerMotivoCod As Global.System.Data.DataColumn
        
        Private columnManualCant As Global.System.Data.DataColumn
        
        Private columnManualPrec As Global.System.Data.DataColumn
        
        Private columnManualDesc As Global.System.Data.DataColumn
        
        Private columnMoraPeriodoOriginal As Global.System.Data.DataColumn
        
        Private columnMoraMantPrecios As Global.System.Data.DataColumn
        
        Private columnControlPDF As Global.System.Data.DataColumn
        
        Private columnTransporteModalidad As Global.System.Data.DataColumn
        
        Private columnGenerarRemisionBodega As Global.System.Data.DataColumn
        
        Private columnSubEspecificoCantListaE As Global.System.Data.DataColumn
        
        Private columnSubEspecificoValor As Global.System.Data.DataColumn
        
        Private columnSubEspecificoPrecioL As Global.System.Data.DataColumn
        
        Private columnDigitaAreaDesde As Global.System.Data.DataColumn
        
        Private columnDigitaAreaHasta As Global.System.Data.DataColumn
        
        Private columnDigitaPrecioM2 As Global.System.Data.DataColumn
        
        Private columnDigitaPrecio As Global.System.Data.DataColumn
        
        Private columnDigitaArea As Global.System.Data.DataColumn
        
        Private columnMarcaAgua As Global.System.Data.DataColumn
        
        Private columnManejaPeso As Global.System.Data.DataColumn
        
        Private columnNumeroLote As Global.System.Data.DataColumn
        
        Private columnManejaLote As Global.System.Data.DataColumn
        
        Private columnAPPROD_NombreLote As Global.System.Data.DataColumn
        
        Private columnAPPROD_LoteVence As Global.System.Data.DataColumn
        
        Private columnAPPROD_UnidadMedida As Global.System.Data.DataColumn
        
        Private columnAPPROD_Presentacion As Global.System.Data.DataColumn
        
        Private columnAPPROD_LeyendaEspecial As Global.System.Data.DataColumn
        
        Private columnCXC_Periodo As Global.System.Data.DataColumn
        
        Private columnCXC_Periodicidad As Global.System.Data.DataColumn
        
        Private columnCXC_DiasVencimiento As Global.System.Data.DataColumn
        
        Private columnCXC_Referencia As Global.System.Data.DataColumn
        
        Private columnCXC_TipoFormaPago As Global.System.Data.DataColumn
        
        Private columnCXC_CargosFijosCod As Global.System.Data.DataColumn
        
        Private columnCXC_CargoFijoProxFechaFac As Global.System.Data.DataColumn
        
        Private columnCXC_CargoFijoProxFechaVenc As Global.System.Data.DataColumn
        
        Private columnCXC_FechaEnvioFact As Global.System.Data.DataColumn
        
        Private columnCXC_FechaRegAdmin As Global.System.Data.DataColumn
        
        Private columnCXC_CreditoPuntos As Global.System.Data.DataColumn
        
        Public ReadOnly Property TotalRetencionISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRetencionISR
            End Get
        End Property
        
        Public ReadOnly Property TotalRetencionIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRetencionIVA
            End Get
        End Property
        
        Public ReadOnly Property ClassIETUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassIETU
            End Get
        End Property
        
        Public ReadOnly Property OriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginal
            End Get
        End Property
        
        Public ReadOnly Property XMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXML
            End Get
        End Property
        
        Public ReadOnly Property PDFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDF
            End Get
        End Property
        
        Public ReadOnly Property ValidadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidado
            End Get
        End Property
        
        Public ReadOnly Property ImporteExentoIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteExentoIVA
            End Get
        End Property
        
        Public ReadOnly Property ImporteCeroIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteCeroIVA
            End Get
        End Property
        
        Public ReadOnly Property DeduccionFinal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccionFinal1
            End Get
        End Property
        
        Public ReadOnly Property DeduccionFinal2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccionFinal2
            End Get
        End Property
        
        Public ReadOnly Property DeduccionAntesImp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccionAntesImp1
            End Get
        End Property
        
        Public ReadOnly Property DeduccionAntesImp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccionAntesImp2
            End Get
        End Property
        
        Public ReadOnly Property Impuesto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuesto3
            End Get
        End Property
        
        Public ReadOnly Property Impuesto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuesto4
            End Get
        End Property
        
        Public ReadOnly Property TotalComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalComprobante
            End Get
        End Property
        
        Public ReadOnly Property TotalAntesRetencionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAntesRetenciones
            End Get
        End Property
        
        Public ReadOnly Property TasaIEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaIEPS
            End Get
        End Property
        
        Public ReadOnly Property IEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEPS
            End Get
        End Property
        
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        Public ReadOnly Property IDClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCliente
            End Get
        End Property
        
        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property
        
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        Public ReadOnly Property IDChequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCheque
            End Get
        End Property
        
        Public ReadOnly Property TipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimiento
            End Get
        End Property
        
        Public ReadOnly Property FechaPolizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaPoliza
            End Get
        End Property
        
        Public ReadOnly Property ImporteChequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteCheque
            End Get
        End Property
        
        Public ReadOnly Property CuentaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBancaria
            End Get
        End Property
        
        Public ReadOnly Property MovimientoPolizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimientoPoliza
            End Get
        End Property
        
        Public ReadOnly Property NumeroChequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCheque
            End Get
        End Property
        
        Public ReadOnly Property FechaAutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAutorizado
            End Get
        End Property
        
        Public ReadOnly Property FechaFirmadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFirmado
            End Get
        End Property
        
        Public ReadOnly Property FechaCobradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCobrado
            End Get
        End Property
        
        Public ReadOnly Property FechaDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDocumento
            End Get
        End Property
        
        Public ReadOnly Property IDAuditoriaUUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAuditoriaUUID
            End Get
        End Property
        
        Public ReadOnly Property ExonerEmail() As Global.System.Data.DataColumn
            Get
                Return Me.columnExonerEmail
            End Get
        End Property
        
        Public ReadOnly Property ExonerMotivo() As Global.System.Data.DataColumn
            Get
                Return Me.columnExonerMotivo
            End Get
        End Property
        
        Public ReadOnly Property ExonerOC() As Global.System.Data.DataColumn
            Get
                Return Me.columnExonerOC
            End Get
        End Property
        
        Public ReadOnly Property ExonerDescripcion() As Global.System.Data.DataColumn
            Get
                Return Me.columnExonerDescripcion
            End Get
        End Property
        
        Public ReadOnly Property ExonerDocSustancial() As Global.System.Data.DataColumn
            Get
                Return Me.columnExonerDocSustancial
            End Get
        End Property
        
        Public ReadOnly Property ExonerMotivoCod() As Global.System.Data.DataColumn
            Get
                Return Me.columnExonerMotivoCod
            End Get
        End Property
        
        Public ReadOnly Property ManualCant() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualCant
            End Get
        End Property
        
        Public ReadOnly Property ManualPrec() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualPrec
            End Get
        End Property
        
        Public ReadOnly Property ManualDesc() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualDesc
            End Get
        End Property
        
        Public ReadOnly Property MoraPeriodoOriginal() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoraPeriodoOriginal
            End Get
        End Property
        
        Public ReadOnly Property MoraMantPrecios() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoraMantPrecios
            End Get
        End Property
        
        Public ReadOnly Property ControlPDF() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPDF
            End Get
        End Property
        
        Public ReadOnly Property TransporteModalidad() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransporteModalidad
            End Get
        End Property
        
        Public ReadOnly Property GenerarRemisionBodega() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenerarRemisionBodega
            End Get
        End Property
        
        Public ReadOnly Property SubEspecificoCantListaE() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubEspecificoCantListaE
            End Get
        End Property
        
        Public ReadOnly Property SubEspecificoValor() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubEspecificoValor
            End Get
        End Property
        
        Public ReadOnly Property SubEspecificoPrecioL() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubEspecificoPrecioL
            End Get
        End Property
        
        Public ReadOnly Property DigitaAreaDesde() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitaAreaDesde
            End Get
        End Property
        
        Public ReadOnly Property DigitaAreaHasta() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitaAreaHasta
            End Get
        End Property
        
        Public ReadOnly Property DigitaPrecioM2() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitaPrecioM2
            End Get
        End Property
        
        Public ReadOnly Property DigitaPrecio() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitaPrecio
            End Get
        End Property
        
        Public ReadOnly Property DigitaArea() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitaArea
            End Get
        End Property
        
        Public ReadOnly Property MarcaAgua() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaAgua
            End Get
        End Property
        
        Public ReadOnly Property ManejaPeso() As Global.System.Data.DataColumn
            Get
                Return Me.columnManejaPeso
            End Get
        End Property
        
        Public ReadOnly Property NumeroLote() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroLote
            End Get
        End Property
        
        Public ReadOnly Property ManejaLote() As Global.System.Data.DataColumn
            Get
                Return Me.columnManejaLote
            End Get
        End Property
        
        Public ReadOnly Property APPROD_NombreLote() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROD_NombreLote
            End Get
        End Property
        
        Public ReadOnly Property APPROD_LoteVence() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROD_LoteVence
            End Get
        End Property
        
        Public ReadOnly Property APPROD_UnidadMedida() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROD_UnidadMedida
            End Get
        End Property
        
        Public ReadOnly Property APPROD_Presentacion() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROD_Presentacion
            End Get
        End Property
        
        Public ReadOnly Property APPROD_LeyendaEspecial() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROD_LeyendaEspecial
            End Get
        End Property
        
        Public ReadOnly Property CXC_Periodo() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_Periodo
            End Get
        End Property
        
        Public ReadOnly Property CXC_Periodicidad() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_Periodicidad
            End Get
        End Property
        
        Public ReadOnly Property CXC_DiasVencimiento() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_DiasVencimiento
            End Get
        End Property
        
        Public ReadOnly Property CXC_Referencia() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_Referencia
            End Get
        End Property
        
        Public ReadOnly Property CXC_TipoFormaPago() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_TipoFormaPago
            End Get
        End Property
        
        Public ReadOnly Property CXC_CargosFijosCod() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_CargosFijosCod
            End Get
        End Property
        
        Public ReadOnly Property CXC_CargoFijoProxFechaFac() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_CargoFijoProxFechaFac
            End Get
        End Property
        
        Public ReadOnly Property CXC_CargoFijoProxFechaVenc() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_CargoFijoProxFechaVenc
            End Get
        End Property
        
        Public ReadOnly Property CXC_FechaEnvioFact() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_FechaEnvioFact
            End Get
        End Property
        
        Public ReadOnly Property CXC_FechaRegAdmin() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_FechaRegAdmin
            End Get
        End Property
        
        Public ReadOnly Property CXC_CreditoPuntos() As Global.System.Data.DataColumn
            Get
                Return Me.columnCXC_CreditoPuntos
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnIDDocDetalle = MyBase.Columns("IDDocDetalle")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnFechaComprobante = MyBase.Columns("FechaComprobante")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnDescuento1 = MyBase.Columns("Descuento1")
            Me.columnDescuento2 = MyBase.Columns("Descuento2")
            Me.columnDescuento3 = MyBase.Columns("Descuento3")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnTasaIVA = MyBase.Columns("TasaIVA")
            Me.columnTotalFactura = MyBase.Columns("TotalFactura")
            Me.columnEntregadoPor = MyBase.Columns("EntregadoPor")
            Me.columnArchivoDigital = MyBase.Columns("ArchivoDigital")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnRetencionISR = MyBase.Columns("RetencionISR")
            Me.columnImpuesto1 = MyBase.Columns("Impuesto1")
            Me.columnImpuesto2 = MyBase.Columns("Impuesto2")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnTipoComprobante = MyBase.Columns("TipoComprobante")
            Me.columnTotalIVA = MyBase.Columns("TotalIVA")
            Me.columnTotalRetencionISR = MyBase.Columns("TotalRetencionISR")
            Me.columnTotalRetencionIVA = MyBase.Columns("TotalRetencionIVA")
            Me.columnClassIETU = MyBase.Columns("ClassIETU")
            Me.columnOriginal = MyBase.Columns("Original")
            Me.columnXML = MyBase.Columns("XML")
            Me.columnPDF = MyBase.Columns("PDF")
            Me.columnValidado = MyBase.Columns("Validado")
            Me.columnImporteExentoIVA = MyBase.Columns("ImporteExentoIVA")
            Me.columnImporteCeroIVA = MyBase.Columns("ImporteCeroIVA")
            Me.columnDeduccionFinal1 = MyBase.Columns("DeduccionFinal1")
            Me.columnDeduccionFinal2 = MyBase.Columns("DeduccionFinal2")
            Me.columnDeduccionAntesImp1 = MyBase.Columns("DeduccionAntesImp1")
            Me.columnDeduccionAntesImp2 = MyBase.Columns("DeduccionAntesImp2")
            Me.columnImpuesto3 = MyBase.Columns("Impuesto3")
            Me.columnImpuesto4 = MyBase.Columns("Impuesto4")
            Me.columnTotalComprobante = MyBase.Columns("TotalComprobante")
            Me.columnTotalAntesRetenciones = MyBase.Columns("TotalAntesRetenciones")
            Me.columnTasaIEPS = MyBase.Columns("TasaIEPS")
            Me.columnIEPS = MyBase.Columns("IEPS")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnIDCheque = MyBase.Columns("IDCheque")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnFechaPoliza = MyBase.Columns("FechaPoliza")
            Me.columnImporteCheque = MyBase.Columns("ImporteCheque")
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnMovimientoPoliza = MyBase.Columns("MovimientoPoliza")
            Me.columnNumeroCheque = MyBase.Columns("NumeroCheque")
            Me.columnFechaAutorizado = MyBase.Columns("FechaAutorizado")
            Me.columnFechaFirmado = MyBase.Columns("FechaFirmado")
            Me.columnFechaCobrado = MyBase.Columns("FechaCobrado")
            Me.columnFechaDocumento = MyBase.Columns("FechaDocumento")
            Me.columnIDAuditoriaUUID = MyBase.Columns("IDAuditoriaUUID")
            Me.columnExonerEmail = MyBase.Columns("ExonerEmail")
            Me.columnExonerMotivo = MyBase.Columns("ExonerMotivo")
            Me.columnExonerOC = MyBase.Columns("ExonerOC")
            Me.columnExonerDescripcion = MyBase.Columns("ExonerDescripcion")
            Me.columnExonerDocSustancial = MyBase.Columns("ExonerDocSustancial")
            Me.columnExonerMotivoCod = MyBase.Columns("ExonerMotivoCod")
            Me.columnManualCant = MyBase.Columns("ManualCant")
            Me.columnManualPrec = MyBase.Columns("ManualPrec")
            Me.columnManualDesc = MyBase.Columns("ManualDesc")
            Me.columnMoraPeriodoOriginal = MyBase.Columns("MoraPeriodoOriginal")
            Me.columnMoraMantPrecios = MyBase.Columns("MoraMantPrecios")
            Me.columnControlPDF = MyBase.Columns("ControlPDF")
            Me.columnTransporteModalidad = MyBase.Columns("TransporteModalidad")
            Me.columnGenerarRemisionBodega = MyBase.Columns("GenerarRemisionBodega")
            Me.columnSubEspecificoCantListaE = MyBase.Columns("SubEspecificoCantListaE")
            Me.columnSubEspecificoValor = MyBase.Columns("SubEspecificoValor")
            Me.columnSubEspecificoPrecioL = MyBase.Columns("SubEspecificoPrecioL")
            Me.columnDigitaAreaDesde = MyBase.Columns("DigitaAreaDesde")
            Me.columnDigitaAreaHasta = MyBase.Columns("DigitaAreaHasta")
            Me.columnDigitaPrecioM2 = MyBase.Columns("DigitaPrecioM2")
            Me.columnDigitaPrecio = MyBase.Columns("DigitaPrecio")
            Me.columnDigitaArea = MyBase.Columns("DigitaArea")
            Me.columnMarcaAgua = MyBase.Columns("MarcaAgua")
            Me.columnManejaPeso = MyBase.Columns("ManejaPeso")
            Me.columnNumeroLote = MyBase.Columns("NumeroLote")
            Me.columnManejaLote = MyBase.Columns("ManejaLote")
            Me.columnAPPROD_NombreLote = MyBase.Columns("APPROD_NombreLote")
            Me.columnAPPROD_LoteVence = MyBase.Columns("APPROD_LoteVence")
            Me.columnAPPROD_UnidadMedida = MyBase.Columns("APPROD_UnidadMedida")
            Me.columnAPPROD_Presentacion = MyBase.Columns("APPROD_Presentacion")
            Me.columnAPPROD_LeyendaEspecial = MyBase.Columns("APPROD_LeyendaEspecial")
            Me.columnCXC_Periodo = MyBase.Columns("CXC_Periodo")
            Me.columnCXC_Periodicidad = MyBase.Columns("CXC_Periodicidad")
            Me.columnCXC_DiasVencimiento = MyBase.Columns("CXC_DiasVencimiento")
            Me.columnCXC_Referencia = MyBase.Columns("CXC_Referencia")
            Me.columnCXC_TipoFormaPago = MyBase.Columns("CXC_TipoFormaPago")
            Me.columnCXC_CargosFijosCod = MyBase.Columns("CXC_CargosFijosCod")
            Me.columnCXC_CargoFijoProxFechaFac = MyBase.Columns("CXC_CargoFijoProxFechaFac")
            Me.columnCXC_CargoFijoProxFechaVenc = MyBase.Columns("CXC_CargoFijoProxFechaVenc")
            Me.columnCXC_FechaEnvioFact = MyBase.Columns("CXC_FechaEnvioFact")
            Me.columnCXC_FechaRegAdmin = MyBase.Columns("CXC_FechaRegAdmin")
            Me.columnCXC_CreditoPuntos = MyBase.Columns("CXC_CreditoPuntos")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDDocDetalle = New Global.System.Data.DataColumn("IDDocDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocDetalle)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnFechaComprobante = New Global.System.Data.DataColumn("FechaComprobante", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaComprobante)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnDescuento1 = New Global.System.Data.DataColumn("Descuento1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento1)
            Me.columnDescuento2 = New Global.System.Data.DataColumn("Descuento2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento2)
            Me.columnDescuento3 = New Global.System.Data.DataColumn("Descuento3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento3)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTasaIVA = New Global.System.Data.DataColumn("TasaIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIVA)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnEntregadoPor = New Global.System.Data.DataColumn("EntregadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregadoPor)
            Me.columnArchivoDigital = New Global.System.Data.DataColumn("ArchivoDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivoDigital)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn("RetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnImpuesto1 = New Global.System.Data.DataColumn("Impuesto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto1)
            Me.columnImpuesto2 = New Global.System.Data.DataColumn("Impuesto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto2)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnTotalIVA = New Global.System.Data.DataColumn("TotalIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVA)
            Me.columnTotalRetencionISR = New Global.System.Data.DataColumn("TotalRetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionISR)
            Me.columnTotalRetencionIVA = New Global.System.Data.DataColumn("TotalRetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionIVA)
            Me.columnClassIETU = New Global.System.Data.DataColumn("ClassIETU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassIETU)
            Me.columnOriginal = New Global.System.Data.DataColumn("Original", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginal)
            Me.columnXML = New Global.System.Data.DataColumn("XML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXML)
            Me.columnPDF = New Global.System.Data.DataColumn("PDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDF)
            Me.columnValidado = New Global.System.Data.DataColumn("Validado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidado)
            Me.columnImporteExentoIVA = New Global.System.Data.DataColumn("ImporteExentoIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoIVA)
            Me.columnImporteCeroIVA = New Global.System.Data.DataColumn("ImporteCeroIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCeroIVA)
            Me.columnDeduccionFinal1 = New Global.System.Data.DataColumn("DeduccionFinal1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionFinal1)
            Me.columnDeduccionFinal2 = New Global.System.Data.DataColumn("DeduccionFinal2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionFinal2)
            Me.columnDeduccionAntesImp1 = New Global.System.Data.DataColumn("DeduccionAntesImp1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionAntesImp1)
            Me.columnDeduccionAntesImp2 = New Global.System.Data.DataColumn("DeduccionAntesImp2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionAntesImp2)
            Me.columnImpuesto3 = New Global.System.Data.DataColumn("Impuesto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto3)
            Me.columnImpuesto4 = New Global.System.Data.DataColumn("Impuesto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto4)
            Me.columnTotalComprobante = New Global.System.Data.DataColumn("TotalComprobante", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComprobante)
            Me.columnTotalAntesRetenciones = New Global.System.Data.DataColumn("TotalAntesRetenciones", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAntesRetenciones)
            Me.columnTasaIEPS = New Global.System.Data.DataColumn("TasaIEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIEPS)
            Me.columnIEPS = New Global.System.Data.DataColumn("IEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPS)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnIDCliente = New Global.System.Data.DataColumn("IDCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnIDCheque = New Global.System.Data.DataColumn("IDCheque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCheque)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnFechaPoliza = New Global.System.Data.DataColumn("FechaPoliza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPoliza)
            Me.columnImporteCheque = New Global.System.Data.DataColumn("ImporteCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCheque)
            Me.columnCuentaBancaria = New Global.System.Data.DataColumn("CuentaBancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBancaria)
            Me.columnMovimientoPoliza = New Global.System.Data.DataColumn("MovimientoPoliza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimientoPoliza)
            Me.columnNumeroCheque = New Global.System.Data.DataColumn("NumeroCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCheque)
            Me.columnFechaAutorizado = New Global.System.Data.DataColumn("FechaAutorizado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAutorizado)
            Me.columnFechaFirmado = New Global.System.Data.DataColumn("FechaFirmado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFirmado)
            Me.columnFechaCobrado = New Global.System.Data.DataColumn("FechaCobrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCobrado)
            Me.columnFechaDocumento = New Global.System.Data.DataColumn("FechaDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDocumento)
            Me.columnIDAuditoriaUUID = New Global.System.Data.DataColumn("IDAuditoriaUUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAuditoriaUUID)
            Me.columnExonerEmail = New Global.System.Data.DataColumn("ExonerEmail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExonerEmail)
            Me.columnExonerMotivo = New Global.System.Data.DataColumn("ExonerMotivo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExonerMotivo)
            Me.columnExonerOC = New Global.System.Data.DataColumn("ExonerOC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExonerOC)
            Me.columnExonerDescripcion = New Global.System.Data.DataColumn("ExonerDescripcion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExonerDescripcion)
            Me.columnExonerDocSustancial = New Global.System.Data.DataColumn("ExonerDocSustancial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExonerDocSustancial)
            Me.columnExonerMotivoCod = New Global.System.Data.DataColumn("ExonerMotivoCod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExonerMotivoCod)
            Me.columnManualCant = New Global.System.Data.DataColumn("ManualCant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualCant)
            Me.columnManualPrec = New Global.System.Data.DataColumn("ManualPrec", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualPrec)
            Me.columnManualDesc = New Global.System.Data.DataColumn("ManualDesc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualDesc)
            Me.columnMoraPeriodoOriginal = New Global.System.Data.DataColumn("MoraPeriodoOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoraPeriodoOriginal)
            Me.columnMoraMantPrecios = New Global.System.Data.DataColumn("MoraMantPrecios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoraMantPrecios)
            Me.columnControlPDF = New Global.System.Data.DataColumn("ControlPDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPDF)
            Me.columnTransporteModalidad = New Global.System.Data.DataColumn("TransporteModalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransporteModalidad)
            Me.columnGenerarRemisionBodega = New Global.System.Data.DataColumn("GenerarRemisionBodega", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerarRemisionBodega)
            Me.columnSubEspecificoCantListaE = New Global.System.Data.DataColumn("SubEspecificoCantListaE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEspecificoCantListaE)
            Me.columnSubEspecificoValor = New Global.System.Data.DataColumn("SubEspecificoValor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEspecificoValor)
            Me.columnSubEspecificoPrecioL = New Global.System.Data.DataColumn("SubEspecificoPrecioL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEspecificoPrecioL)
            Me.columnDigitaAreaDesde = New Global.System.Data.DataColumn("DigitaAreaDesde", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitaAreaDesde)
            Me.columnDigitaAreaHasta = New Global.System.Data.DataColumn("DigitaAreaHasta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitaAreaHasta)
            Me.columnDigitaPrecioM2 = New Global.System.Data.DataColumn("DigitaPrecioM2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitaPrecioM2)
            Me.columnDigitaPrecio = New Global.System.Data.DataColumn("DigitaPrecio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitaPrecio)
            Me.columnDigitaArea = New Global.System.Data.DataColumn("DigitaArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitaArea)
            Me.columnMarcaAgua = New Global.System.Data.DataColumn("MarcaAgua", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaAgua)
            Me.columnManejaPeso = New Global.System.Data.DataColumn("ManejaPeso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManejaPeso)
            Me.columnNumeroLote = New Global.System.Data.DataColumn("NumeroLote", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroLote)
            Me.columnManejaLote = New Global.System.Data.DataColumn("ManejaLote", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManejaLote)
            Me.columnAPPROD_NombreLote = New Global.System.Data.DataColumn("APPROD_NombreLote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPROD_NombreLote)
            Me.columnAPPROD_LoteVence = New Global.System.Data.DataColumn("APPROD_LoteVence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPROD_LoteVence)
            Me.columnAPPROD_UnidadMedida = New Global.System.Data.DataColumn("APPROD_UnidadMedida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPROD_UnidadMedida)
            Me.columnAPPROD_Presentacion = New Global.System.Data.DataColumn("APPROD_Presentacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPROD_Presentacion)
            Me.columnAPPROD_LeyendaEspecial = New Global.System.Data.DataColumn("APPROD_LeyendaEspecial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPROD_LeyendaEspecial)
            Me.columnCXC_Periodo = New Global.System.Data.DataColumn("CXC_Periodo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_Periodo)
            Me.columnCXC_Periodicidad = New Global.System.Data.DataColumn("CXC_Periodicidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_Periodicidad)
            Me.columnCXC_DiasVencimiento = New Global.System.Data.DataColumn("CXC_DiasVencimiento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_DiasVencimiento)
            Me.columnCXC_Referencia = New Global.System.Data.DataColumn("CXC_Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_Referencia)
            Me.columnCXC_TipoFormaPago = New Global.System.Data.DataColumn("CXC_TipoFormaPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_TipoFormaPago)
            Me.columnCXC_CargosFijosCod = New Global.System.Data.DataColumn("CXC_CargosFijosCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_CargosFijosCod)
            Me.columnCXC_CargoFijoProxFechaFac = New Global.System.Data.DataColumn("CXC_CargoFijoProxFechaFac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_CargoFijoProxFechaFac)
            Me.columnCXC_CargoFijoProxFechaVenc = New Global.System.Data.DataColumn("CXC_CargoFijoProxFechaVenc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_CargoFijoProxFechaVenc)
            Me.columnCXC_FechaEnvioFact = New Global.System.Data.DataColumn("CXC_FechaEnvioFact", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_FechaEnvioFact)
            Me.columnCXC_FechaRegAdmin = New Global.System.Data.DataColumn("CXC_FechaRegAdmin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_FechaRegAdmin)
            Me.columnCXC_CreditoPuntos = New Global.System.Data.DataColumn("CXC_CreditoPuntos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCXC_CreditoPuntos)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetalleComprobantesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetalleComprobantesRow)
        End Function
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetalleComprobantesRow
            Get
                Return CType(Me.Rows(index),DetalleComprobantesRow)
            End Get
        End Property
    End Class
    
    Public Delegate Sub DetalleComprobantesRowChangeEventHandler(ByVal sender As Object, ByVal e As DetalleComprobantesRowChangeEvent)
    
    Public NotInheritable Class DetalleComprobantesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DetalleComprobantesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DetalleComprobantesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DetalleComprobantesRow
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
    
    Partial Public NotInheritable Class DetalleComprobantesRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetalleComprobantes = CType(Me.Table,DetalleComprobantesDataTable)
        End Sub
    End Class
    
    Partial Public Class Comprobantes_DiarioDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Comprobantes_Diario"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Private Sub InitClass()
            Me.columnIDDiario = New Global.System.Data.DataColumn(Nothing, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDiario)
            Me.columnIDDocDetalle = New Global.System.Data.DataColumn("IDDocDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocDetalle)
            Me.columnIDDocumento = New Global.System.Data.DataColumn("IDDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDocumento)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnDescuento1 = New Global.System.Data.DataColumn("Descuento1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento1)
            Me.columnDescuento2 = New Global.System.Data.DataColumn("Descuento2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento2)
            Me.columnDescuento3 = New Global.System.Data.DataColumn("Descuento3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento3)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTasaIVA = New Global.System.Data.DataColumn("TasaIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIVA)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnEntregadoPor = New Global.System.Data.DataColumn("EntregadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregadoPor)
            Me.columnArchivoDigital = New Global.System.Data.DataColumn("ArchivoDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivoDigital)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn("RetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnImpuesto1 = New Global.System.Data.DataColumn("Impuesto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto1)
            Me.columnImpuesto2 = New Global.System.Data.DataColumn("Impuesto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto2)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnTotalComprobante = New Global.System.Data.DataColumn("TotalComprobante", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComprobante)
            Me.columnTotalAntesRetenciones = New Global.System.Data.DataColumn("TotalAntesRetenciones", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAntesRetenciones)
            Me.columnTotalIVA = New Global.System.Data.DataColumn("TotalIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVA)
            Me.columnTotalRetencionISR = New Global.System.Data.DataColumn("TotalRetencionISR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionISR)
            Me.columnTotalRetencionIVA = New Global.System.Data.DataColumn("TotalRetencionIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetencionIVA)
            Me.columnClassIETU = New Global.System.Data.DataColumn("ClassIETU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassIETU)
            Me.columnOriginal = New Global.System.Data.DataColumn("Original", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginal)
            Me.columnXML = New Global.System.Data.DataColumn("XML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXML)
            Me.columnPDF = New Global.System.Data.DataColumn("PDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDF)
            Me.columnValidado = New Global.System.Data.DataColumn("Validado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidado)
            Me.columnImporteExentoIVA = New Global.System.Data.DataColumn("ImporteExentoIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoIVA)
            Me.columnImporteCeroIVA = New Global.System.Data.DataColumn("ImporteCeroIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCeroIVA)
            Me.columnDeduccionFinal1 = New Global.System.Data.DataColumn("DeduccionFinal1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionFinal1)
            Me.columnDeduccionFinal2 = New Global.System.Data.DataColumn("DeduccionFinal2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionFinal2)
            Me.columnDeduccionAntesImp1 = New Global.System.Data.DataColumn("DeduccionAntesImp1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionAntesImp1)
            Me.columnDeduccionAntesImp2 = New Global.System.Data.DataColumn("DeduccionAntesImp2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccionAntesImp2)
            Me.columnImpuesto3 = New Global.System.Data.DataColumn("Impuesto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto3)
            Me.columnImpuesto4 = New Global.System.Data.DataColumn("Impuesto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto4)
            Me.columnTasaIEPS = New Global.System.Data.DataColumn("TasaIEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaIEPS)
            Me.columnIEPS = New Global.System.Data.DataColumn("IEPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPS)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDiario}, true))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComprobantesDiarioRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComprobantesDiarioRow)
        End Function
    End Class
    
    Public Delegate Sub Comprobantes_DiarioRowChangeEventHandler(ByVal sender As Object, ByVal e As Comprobantes_DiarioRowChangeEvent)
    
    Public NotInheritable Class Comprobantes_DiarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ComprobantesDiarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ComprobantesDiarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ComprobantesDiarioRow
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
    
    Partial Public NotInheritable Class ComprobantesDiarioRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class AUDITORIA_MuestrasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AuditoriaMuestrasRow)
        
        Private columnidmuestra As Global.System.Data.DataColumn
        
        Private columnfechacreo As Global.System.Data.DataColumn
        
        Private columnfechaact As Global.System.Data.DataColumn
        
        Private columnhoracreo As Global.System.Data.DataColumn
        
        Private columnhoraact As Global.System.Data.DataColumn
        
        Private columndesproyecto As Global.System.Data.DataColumn
        
        Private columndesproceso As Global.System.Data.DataColumn
        
        Private columndesprograma As Global.System.Data.DataColumn
        
        Private columndesobjeto As Global.System.Data.DataColumn
        
        Private columniddesvio As Global.System.Data.DataColumn
        
        Private columndesdesvio As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columninarti As Global.System.Data.DataColumn
        
        Private columnidproyecto As Global.System.Data.DataColumn
        
        Private columnidproceso As Global.System.Data.DataColumn
        
        Private columnidprograma As Global.System.Data.DataColumn
        
        Private columnidobjeto As Global.System.Data.DataColumn
        
        Private columnitemsxmuestra As Global.System.Data.DataColumn
        
        Private columnidcupon As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AUDITORIA_Muestras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property idmuestraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmuestra
            End Get
        End Property
        
        Public ReadOnly Property fechacreoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechacreo
            End Get
        End Property
        
        Public ReadOnly Property fechaactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechaact
            End Get
        End Property
        
        Public ReadOnly Property horacreoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhoracreo
            End Get
        End Property
        
        Public ReadOnly Property horaactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhoraact
            End Get
        End Property
        
        Public ReadOnly Property desproyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesproyecto
            End Get
        End Property
        
        Public ReadOnly Property desprocesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesproceso
            End Get
        End Property
        
        Public ReadOnly Property desprogramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesprograma
            End Get
        End Property
        
        Public ReadOnly Property desobjetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesobjeto
            End Get
        End Property
        
        Public ReadOnly Property iddesvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniddesvio
            End Get
        End Property
        
        Public ReadOnly Property desdesvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesdesvio
            End Get
        End Property
        
        Public ReadOnly Property productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproducto
            End Get
        End Property
        
        Public ReadOnly Property cantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad
            End Get
        End Property
        
        Public ReadOnly Property inartiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninarti
            End Get
        End Property
        
        Public ReadOnly Property idproyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidproyecto
            End Get
        End Property
        
        Public ReadOnly Property idprocesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidproceso
            End Get
        End Property
        
        Public ReadOnly Property idprogramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidprograma
            End Get
        End Property
        
        Public ReadOnly Property idobjetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidobjeto
            End Get
        End Property
        
        Public ReadOnly Property itemsxmuestraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemsxmuestra
            End Get
        End Property
        
        Public ReadOnly Property idcuponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcupon
            End Get
        End Property
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AuditoriaMuestrasRow
            Get
                Return CType(Me.Rows(index),AuditoriaMuestrasRow)
            End Get
        End Property
        
        Public Function NewAuditoriaMuestrasRow() As AuditoriaMuestrasRow
            Return CType(Me.NewRow,AuditoriaMuestrasRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUDITORIA_MuestrasDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnidmuestra = MyBase.Columns("idmuestra")
            Me.columnfechacreo = MyBase.Columns("fechacreo")
            Me.columnfechaact = MyBase.Columns("fechaact")
            Me.columnhoracreo = MyBase.Columns("horacreo")
            Me.columnhoraact = MyBase.Columns("horaact")
            Me.columndesproyecto = MyBase.Columns("desproyecto")
            Me.columndesproceso = MyBase.Columns("desproceso")
            Me.columndesprograma = MyBase.Columns("desprograma")
            Me.columndesobjeto = MyBase.Columns("desobjeto")
            Me.columniddesvio = MyBase.Columns("iddesvio")
            Me.columndesdesvio = MyBase.Columns("desdesvio")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columninarti = MyBase.Columns("inarti")
            Me.columnidproyecto = MyBase.Columns("idproyecto")
            Me.columnidproceso = MyBase.Columns("idproceso")
            Me.columnidprograma = MyBase.Columns("idprograma")
            Me.columnidobjeto = MyBase.Columns("idobjeto")
            Me.columnitemsxmuestra = MyBase.Columns("itemsxmuestra")
            Me.columnidcupon = MyBase.Columns("idcupon")
        End Sub
        
        Private Sub InitClass()
            Me.columnidmuestra = New Global.System.Data.DataColumn("idmuestra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmuestra)
            Me.columnfechacreo = New Global.System.Data.DataColumn("fechacreo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechacreo)
            Me.columnfechaact = New Global.System.Data.DataColumn("fechaact", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaact)
            Me.columnhoracreo = New Global.System.Data.DataColumn("horacreo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhoracreo)
            Me.columnhoraact = New Global.System.Data.DataColumn("horaact", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhoraact)
            Me.columndesproyecto = New Global.System.Data.DataColumn("desproyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesproyecto)
            Me.columndesproceso = New Global.System.Data.DataColumn("desproceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesproceso)
            Me.columndesprograma = New Global.System.Data.DataColumn("desprograma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesprograma)
            Me.columndesobjeto = New Global.System.Data.DataColumn("desobjeto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesobjeto)
            Me.columniddesvio = New Global.System.Data.DataColumn("iddesvio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddesvio)
            Me.columndesdesvio = New Global.System.Data.DataColumn("desdesvio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesdesvio)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columninarti = New Global.System.Data.DataColumn("inarti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninarti)
            Me.columnidproyecto = New Global.System.Data.DataColumn("idproyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidproyecto)
            Me.columnidproceso = New Global.System.Data.DataColumn("idproceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidproceso)
            Me.columnidprograma = New Global.System.Data.DataColumn("idprograma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidprograma)
            Me.columnidobjeto = New Global.System.Data.DataColumn("idobjeto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidobjeto)
            Me.columnitemsxmuestra = New Global.System.Data.DataColumn("itemsxmuestra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemsxmuestra)
            Me.columnidcupon = New Global.System.Data.DataColumn("idcupon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcupon)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AuditoriaMuestrasRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AuditoriaMuestrasRow)
        End Function
    End Class
    
    Public Class AUDITORIA_PruebasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AuditoriaPruebasRow)
        
        Private columnidprueba As Global.System.Data.DataColumn
        
        Private columnidmuestra As Global.System.Data.DataColumn
        
        Private columnidprocesomuestra As Global.System.Data.DataColumn
        
        Private columndesplanpruebas As Global.System.Data.DataColumn
        
        Private columnfechacreo As Global.System.Data.DataColumn
        
        Private columnfechaact As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columniditemxproc As Global.System.Data.DataColumn
        
        Private columnidejecucion As Global.System.Data.DataColumn
        
        Private columnarchivo_platillo As Global.System.Data.DataColumn
        
        Private columnfecha_archivo_de_platillo As Global.System.Data.DataColumn
        
        Private columnarchivo_lcu As Global.System.Data.DataColumn
        
        Private columnfecha_archivo_lcu As Global.System.Data.DataColumn
        
        Private columnprogramar_pruebas As Global.System.Data.DataColumn
        
        Private columndie_lote_plano As Global.System.Data.DataColumn
        
        Private columnaerial_image As Global.System.Data.DataColumn
        
        Private columnarchivo_pimer_reporte_de_control_proceso As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AUDITORIA_Pruebas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property idpruebaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidprueba
            End Get
        End Property
        
        Public ReadOnly Property idmuestraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmuestra
            End Get
        End Property
        
        Public ReadOnly Property idprocesomuestraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidprocesomuestra
            End Get
        End Property
        
        Public ReadOnly Property desplanpruebasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesplanpruebas
            End Get
        End Property
        
        Public ReadOnly Property fechacreoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechacreo
            End Get
        End Property
        
        Public ReadOnly Property fechaactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechaact
            End Get
        End Property
        
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        Public ReadOnly Property iditemxprocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniditemxproc
            End Get
        End Property
        
        Public ReadOnly Property idejecucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidejecucion
            End Get
        End Property
        
        Public ReadOnly Property archivo_platilloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_platillo
            End Get
        End Property
        
        Public ReadOnly Property fecha_archivo_de_platilloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_archivo_de_platillo
            End Get
        End Property
        
        Public ReadOnly Property archivo_lcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_lcu
            End Get
        End Property
        
        Public ReadOnly Property fecha_archivo_lcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_archivo_lcu
            End Get
        End Property
        
        Public ReadOnly Property programar_pruebasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogramar_pruebas
            End Get
        End Property
        
        Public ReadOnly Property die_lote_planoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndie_lote_plano
            End Get
        End Property
        
        Public ReadOnly Property aerial_imageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaerial_image
            End Get
        End Property
        
        Public ReadOnly Property archivo_pimer_reporte_de_control_procesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_pimer_reporte_de_control_proceso
            End Get
        End Property
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AuditoriaPruebasRow
            Get
                Return CType(Me.Rows(index),AuditoriaPruebasRow)
            End Get
        End Property
        
        Public Function NewAuditoriaPruebasRow() As AuditoriaPruebasRow
            Return CType(Me.NewRow,AuditoriaPruebasRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUDITORIA_PruebasDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnidprueba = MyBase.Columns("idprueba")
            Me.columnidmuestra = MyBase.Columns("idmuestra")
            Me.columnidprocesomuestra = MyBase.Columns("idprocesomuestra")
            Me.columndesplanpruebas = MyBase.Columns("desplanpruebas")
            Me.columnfechacreo = MyBase.Columns("fechacreo")
            Me.columnfechaact = MyBase.Columns("fechaact")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columniditemxproc = MyBase.Columns("iditemxproc")
            Me.columnidejecucion = MyBase.Columns("idejecucion")
            Me.columnarchivo_platillo = MyBase.Columns("archivo_platillo")
            Me.columnfecha_archivo_de_platillo = MyBase.Columns("fecha_archivo_de_platillo")
            Me.columnarchivo_lcu = MyBase.Columns("archivo_lcu")
            Me.columnfecha_archivo_lcu = MyBase.Columns("fecha_archivo_lcu")
            Me.columnprogramar_pruebas = MyBase.Columns("programar_pruebas")
            Me.columndie_lote_plano = MyBase.Columns("die_lote_plano")
            Me.columnaerial_image = MyBase.Columns("aerial_image")
            Me.columnarchivo_pimer_reporte_de_control_proceso = MyBase.Columns("archivo_pimer_reporte_de_control_proceso")
        End Sub
        
        Private Sub InitClass()
            Me.columnidprueba = New Global.System.Data.DataColumn("idprueba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidprueba)
            Me.columnidmuestra = New Global.System.Data.DataColumn("idmuestra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmuestra)
            Me.columnidprocesomuestra = New Global.System.Data.DataColumn("idprocesomuestra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidprocesomuestra)
            Me.columndesplanpruebas = New Global.System.Data.DataColumn("desplanpruebas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesplanpruebas)
            Me.columnfechacreo = New Global.System.Data.DataColumn("fechacreo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechacreo)
            Me.columnfechaact = New Global.System.Data.DataColumn("fechaact", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaact)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columniditemxproc = New Global.System.Data.DataColumn("iditemxproc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniditemxproc)
            Me.columnidejecucion = New Global.System.Data.DataColumn("idejecucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidejecucion)
            Me.columnarchivo_platillo = New Global.System.Data.DataColumn("archivo_platillo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_platillo)
            Me.columnfecha_archivo_de_platillo = New Global.System.Data.DataColumn("fecha_archivo_de_platillo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_archivo_de_platillo)
            Me.columnarchivo_lcu = New Global.System.Data.DataColumn("archivo_lcu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_lcu)
            Me.columnfecha_archivo_lcu = New Global.System.Data.DataColumn("fecha_archivo_lcu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_archivo_lcu)
            Me.columnprogramar_pruebas = New Global.System.Data.DataColumn("programar_pruebas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogramar_pruebas)
            Me.columndie_lote_plano = New Global.System.Data.DataColumn("die_lote_plano", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndie_lote_plano)
            Me.columnaerial_image = New Global.System.Data.DataColumn("aerial_image", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaerial_image)
            Me.columnarchivo_pimer_reporte_de_control_proceso = New Global.System.Data.DataColumn("archivo_pimer_reporte_de_control_proceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_pimer_reporte_de_control_proceso)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AuditoriaPruebasRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AuditoriaPruebasRow)
        End Function
    End Class
    
    Public Class ResumenProyectoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenProyectoRow)
        
        Private columniditemxproc As Global.System.Data.DataColumn
        
        Private columnidpruebas As Global.System.Data.DataColumn
        
        Private columnidmuestra As Global.System.Data.DataColumn
        
        Private columnrowversion_muestras As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ResumenProyecto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property iditemxprocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniditemxproc
            End Get
        End Property
        
        Public ReadOnly Property idpruebasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpruebas
            End Get
        End Property
        
        Public ReadOnly Property idmuestraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmuestra
            End Get
        End Property
        
        Public ReadOnly Property rowversion_muestrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowversion_muestras
            End Get
        End Property
        
        Public ReadOnly Property productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproducto
            End Get
        End Property
        
        Public ReadOnly Property cantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad
            End Get
        End Property
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResumenProyectoRow
            Get
                Return CType(Me.Rows(index),ResumenProyectoRow)
            End Get
        End Property
        
        Public Function NewResumenProyectoRow() As ResumenProyectoRow
            Return CType(Me.NewRow,ResumenProyectoRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResumenProyectoDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columniditemxproc = MyBase.Columns("iditemxproc")
            Me.columnidpruebas = MyBase.Columns("idpruebas")
            Me.columnidmuestra = MyBase.Columns("idmuestra")
            Me.columnrowversion_muestras = MyBase.Columns("rowversion_muestras")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columncantidad = MyBase.Columns("cantidad")
        End Sub
        
        Private Sub InitClass()
            Me.columniditemxproc = New Global.System.Data.DataColumn("iditemxproc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniditemxproc)
            Me.columnidpruebas = New Global.System.Data.DataColumn("idpruebas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpruebas)
            Me.columnidmuestra = New Global.System.Data.DataColumn("idmuestra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmuestra)
            Me.columnrowversion_muestras = New Global.System.Data.DataColumn("rowversion_muestras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowversion_muestras)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResumenProyectoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResumenProyectoRow)
        End Function
    End Class
    
    Public Class AUDITORIA_Muestras_UUIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AUDITORIA_Muestras_UUIDRow)
        
        Private columnPeriodo As Global.System.Data.DataColumn
        
        Private columnID_supervisor As Global.System.Data.DataColumn
        
        Private columnfDesde As Global.System.Data.DataColumn
        
        Private columnfHasta As Global.System.Data.DataColumn
        
        Private columnMetodo As Global.System.Data.DataColumn
        
        Private columnLista_Muestras As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AUDITORIA_Muestras_UUID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property Periodo() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodo
            End Get
        End Property
        
        Public ReadOnly Property ID_supervisor() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_supervisor
            End Get
        End Property
        
        Public ReadOnly Property fDesde() As Global.System.Data.DataColumn
            Get
                Return Me.columnfDesde
            End Get
        End Property
        
        Public ReadOnly Property fHasta() As Global.System.Data.DataColumn
            Get
                Return Me.columnfHasta
            End Get
        End Property
        
        Public ReadOnly Property Metodo() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodo
            End Get
        End Property
        
        Public ReadOnly Property Lista_Muestras() As Global.System.Data.DataColumn
            Get
                Return Me.columnLista_Muestras
            End Get
        End Property
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AUDITORIA_Muestras_UUIDRow
            Get
                Return CType(Me.Rows(index),AUDITORIA_Muestras_UUIDRow)
            End Get
        End Property
        
        Public Function NewAUDITORIA_Muestras_UUIDRow() As AUDITORIA_Muestras_UUIDRow
            Return CType(Me.NewRow,AUDITORIA_Muestras_UUIDRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUDITORIA_Muestras_UUIDDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPeriodo = MyBase.Columns("Periodo")
            Me.columnID_supervisor = MyBase.Columns("ID_supervisor")
            Me.columnfDesde = MyBase.Columns("fDesde")
            Me.columnfHasta = MyBase.Columns("fHasta")
            Me.columnMetodo = MyBase.Columns("Metodo")
            Me.columnLista_Muestras = MyBase.Columns("Lista_Muestras")
        End Sub
        
        Private Sub InitClass()
            Me.columnPeriodo = New Global.System.Data.DataColumn("Periodo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodo)
            Me.columnID_supervisor = New Global.System.Data.DataColumn("ID_supervisor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_supervisor)
            Me.columnfDesde = New Global.System.Data.DataColumn("fDesde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfDesde)
            Me.columnfHasta = New Global.System.Data.DataColumn("fHasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfHasta)
            Me.columnMetodo = New Global.System.Data.DataColumn("Metodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodo)
            Me.columnLista_Muestras = New Global.System.Data.DataColumn("Lista_Muestras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLista_Muestras)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AUDITORIA_Muestras_UUIDRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AUDITORIA_Muestras_UUIDRow)
        End Function
    End Class
    
    Public Class DocumentosDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosDetalleRow2)
        
        Private columnNoCodPadre As Global.System.Data.DataColumn
        
        Private columnCoDP As Global.System.Data.DataColumn
        
        Private columnCoPr As Global.System.Data.DataColumn
        
        Private columnFechElabMin As Global.System.Data.DataColumn
        
        Private columnTotal_Unid_Pedi As Global.System.Data.DataColumn
        
        Private columnTotal_Unid_Vent As Global.System.Data.DataColumn
        
        Private columnSaldo_Unid As Global.System.Data.DataColumn
        
        Private columnTotal_Pdte_V_Salida As Global.System.Data.DataColumn
        
        Private columnPdte_V_Salida As Global.System.Data.DataColumn
        
        Private columnTotal_Pdte_V_Reemplazo As Global.System.Data.DataColumn
        
        Private columnDoubleValue7 As Global.System.Data.DataColumn
        
        Private columnStringValue2 As Global.System.Data.DataColumn
        
        Private columnStringValue3 As Global.System.Data.DataColumn
        
        Private columnDoubleValue8 As Global.System.Data.DataColumn
        
        Private columnDoubleValue9 As Global.System.Data.DataColumn
        
        Private columnDoubleValue10 As Global.System.Data.DataColumn
        
        Private columnDoubleValue11 As Global.System.Data.DataColumn
        
        Private columnDoubleValue12 As Global.System.Data.DataColumn
        
        Private columnStringValue4 As Global.System.Data.DataColumn
        
        Private columnIntValue3 As Global.System.Data.DataColumn
        
        Private columnDoubleValue13 As Global.System.Data.DataColumn
        
        Private columnDoubleValue14 As Global.System.Data.DataColumn
        
        Private columnDoubleValue15 As Global.System.Data.DataColumn
        
        Private columnDoubleValue16 As Global.System.Data.DataColumn
        
        Private columnDoubleValue17 As Global.System.Data.DataColumn
        
        Private columnStringValue5 As Global.System.Data.DataColumn
        
        Private columnBoolValue1 As Global.System.Data.DataColumn
        
        Private columnStringValue6 As Global.System.Data.DataColumn
        
        Private columnStringValue7 As Global.System.Data.DataColumn
        
        Private columnBoolValue2 As Global.System.Data.DataColumn
        
        Private columnDoubleValue18 As Global.System.Data.DataColumn
        
        Private columnDoubleValue19 As Global.System.Data.DataColumn
        
        Private columnDoubleValue20 As Global.System.Data.DataColumn
        
        Private columnDoubleValue21 As Global.System.Data.DataColumn
        
        Private columnDoubleValue22 As Global.System.Data.DataColumn
        
        Private columnDoubleValue23 As Global.System.Data.DataColumn
        
        Private columnDoubleValue24 As Global.System.Data.DataColumn
        
        Private columnDoubleValue25 As Global.System.Data.DataColumn
        
        Private columnDoubleValue26 As Global.System.Data.DataColumn
        
        Private columnDoubleValue27 As Global.System.Data.DataColumn
        
        Private columnStringValue8 As Global.System.Data.DataColumn
        
        Private columnIntValue4 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DocumentosDetalle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property NoCodPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoCodPadre
            End Get
        End Property
        
        Public ReadOnly Property CoDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoDP
            End Get
        End Property
        
        Public ReadOnly Property CoPrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoPr
            End Get
        End Property
        
        Public ReadOnly Property FechElabMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechElabMin
            End Get
        End Property
        
        Public ReadOnly Property Total_Unid_PediColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Unid_Pedi
            End Get
        End Property
        
        Public ReadOnly Property Total_Unid_VentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Unid_Vent
            End Get
        End Property
        
        Public ReadOnly Property Saldo_UnidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo_Unid
            End Get
        End Property
        
        Public ReadOnly Property Total_Pdte_V_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Pdte_V_Salida
            End Get
        End Property
        
        Public ReadOnly Property Pdte_V_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPdte_V_Salida
            End Get
        End Property
        
        Public ReadOnly Property Total_Pdte_V_ReemplazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Pdte_V_Reemplazo
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue7
            End Get
        End Property
        
        Public ReadOnly Property StringValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue2
            End Get
        End Property
        
        Public ReadOnly Property StringValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue3
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue8
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue9
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue10
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue11
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue12
            End Get
        End Property
        
        Public ReadOnly Property StringValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue4
            End Get
        End Property
        
        Public ReadOnly Property IntValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue3
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue13
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue14
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue15
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue16
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue17
            End Get
        End Property
        
        Public ReadOnly Property StringValue5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue5
            End Get
        End Property
        
        Public ReadOnly Property BoolValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoolValue1
            End Get
        End Property
        
        Public ReadOnly Property StringValue6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue6
            End Get
        End Property
        
        Public ReadOnly Property StringValue7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue7
            End Get
        End Property
        
        Public ReadOnly Property BoolValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoolValue2
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue18
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue19
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue20
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue21
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue22
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue23
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue24
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue25
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue26
            End Get
        End Property
        
        Public ReadOnly Property DoubleValue27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue27
            End Get
        End Property
        
        Public ReadOnly Property StringValue8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue8
            End Get
        End Property
        
        Public ReadOnly Property IntValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue4
            End Get
        End Property
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosDetalleRow2
            Get
                Return CType(Me.Rows(index),DocumentosDetalleRow2)
            End Get
        End Property
        
        Public Function NewDocumentosDetalleRow2() As DocumentosDetalleRow2
            Return CType(Me.NewRow,DocumentosDetalleRow2)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentosDetalleDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnNoCodPadre = MyBase.Columns("NoCodPadre")
            Me.columnCoDP = MyBase.Columns("CoDP")
            Me.columnCoPr = MyBase.Columns("CoPr")
            Me.columnFechElabMin = MyBase.Columns("FechElabMin")
            Me.columnTotal_Unid_Pedi = MyBase.Columns("Total_Unid_Pedi")
            Me.columnTotal_Unid_Vent = MyBase.Columns("Total_Unid_Vent")
            Me.columnSaldo_Unid = MyBase.Columns("Saldo_Unid")
            Me.columnTotal_Pdte_V_Salida = MyBase.Columns("Total_Pdte_V_Salida")
            Me.columnPdte_V_Salida = MyBase.Columns("Pdte_V_Salida")
            Me.columnTotal_Pdte_V_Reemplazo = MyBase.Columns("Total_Pdte_V_Reemplazo")
            Me.columnDoubleValue7 = MyBase.Columns("DoubleValue7")
            Me.columnStringValue2 = MyBase.Columns("StringValue2")
            Me.columnStringValue3 = MyBase.Columns("StringValue3")
            Me.columnDoubleValue8 = MyBase.Columns("DoubleValue8")
            Me.columnDoubleValue9 = MyBase.Columns("DoubleValue9")
            Me.columnDoubleValue10 = MyBase.Columns("DoubleValue10")
            Me.columnDoubleValue11 = MyBase.Columns("DoubleValue11")
            Me.columnDoubleValue12 = MyBase.Columns("DoubleValue12")
            Me.columnStringValue4 = MyBase.Columns("StringValue4")
            Me.columnIntValue3 = MyBase.Columns("IntValue3")
            Me.columnDoubleValue13 = MyBase.Columns("DoubleValue13")
            Me.columnDoubleValue14 = MyBase.Columns("DoubleValue14")
            Me.columnDoubleValue15 = MyBase.Columns("DoubleValue15")
            Me.columnDoubleValue16 = MyBase.Columns("DoubleValue16")
            Me.columnDoubleValue17 = MyBase.Columns("DoubleValue17")
            Me.columnStringValue5 = MyBase.Columns("StringValue5")
            Me.columnBoolValue1 = MyBase.Columns("BoolValue1")
            Me.columnStringValue6 = MyBase.Columns("StringValue6")
            Me.columnStringValue7 = MyBase.Columns("StringValue7")
            Me.columnBoolValue2 = MyBase.Columns("BoolValue2")
            Me.columnDoubleValue18 = MyBase.Columns("DoubleValue18")
            Me.columnDoubleValue19 = MyBase.Columns("DoubleValue19")
            Me.columnDoubleValue20 = MyBase.Columns("DoubleValue20")
            Me.columnDoubleValue21 = MyBase.Columns("DoubleValue21")
            Me.columnDoubleValue22 = MyBase.Columns("DoubleValue22")
            Me.columnDoubleValue23 = MyBase.Columns("DoubleValue23")
            Me.columnDoubleValue24 = MyBase.Columns("DoubleValue24")
            Me.columnDoubleValue25 = MyBase.Columns("DoubleValue25")
            Me.columnDoubleValue26 = MyBase.Columns("DoubleValue26")
            Me.columnDoubleValue27 = MyBase.Columns("DoubleValue27")
            Me.columnStringValue8 = MyBase.Columns("StringValue8")
            Me.columnIntValue4 = MyBase.Columns("IntValue4")
        End Sub
        
        Private Sub InitClass()
            Me.columnNoCodPadre = New Global.System.Data.DataColumn("NoCodPadre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoCodPadre)
            Me.columnCoDP = New Global.System.Data.DataColumn("CoDP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoDP)
            Me.columnCoPr = New Global.System.Data.DataColumn("CoPr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoPr)
            Me.columnFechElabMin = New Global.System.Data.DataColumn("FechElabMin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechElabMin)
            Me.columnTotal_Unid_Pedi = New Global.System.Data.DataColumn("Total_Unid_Pedi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Unid_Pedi)
            Me.columnTotal_Unid_Vent = New Global.System.Data.DataColumn("Total_Unid_Vent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Unid_Vent)
            Me.columnSaldo_Unid = New Global.System.Data.DataColumn("Saldo_Unid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo_Unid)
            Me.columnTotal_Pdte_V_Salida = New Global.System.Data.DataColumn("Total_Pdte_V_Salida", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Pdte_V_Salida)
            Me.columnPdte_V_Salida = New Global.System.Data.DataColumn("Pdte_V_Salida", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdte_V_Salida)
            Me.columnTotal_Pdte_V_Reemplazo = New Global.System.Data.DataColumn("Total_Pdte_V_Reemplazo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Pdte_V_Reemplazo)
            Me.columnDoubleValue7 = New Global.System.Data.DataColumn("DoubleValue7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue7)
            Me.columnStringValue2 = New Global.System.Data.DataColumn("StringValue2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue2)
            Me.columnStringValue3 = New Global.System.Data.DataColumn("StringValue3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue3)
            Me.columnDoubleValue8 = New Global.System.Data.DataColumn("DoubleValue8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue8)
            Me.columnDoubleValue9 = New Global.System.Data.DataColumn("DoubleValue9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue9)
            Me.columnDoubleValue10 = New Global.System.Data.DataColumn("DoubleValue10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue10)
            Me.columnDoubleValue11 = New Global.System.Data.DataColumn("DoubleValue11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue11)
            Me.columnDoubleValue12 = New Global.System.Data.DataColumn("DoubleValue12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue12)
            Me.columnStringValue4 = New Global.System.Data.DataColumn("StringValue4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue4)
            Me.columnIntValue3 = New Global.System.Data.DataColumn("IntValue3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue3)
            Me.columnDoubleValue13 = New Global.System.Data.DataColumn("DoubleValue13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue13)
            Me.columnDoubleValue14 = New Global.System.Data.DataColumn("DoubleValue14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue14)
            Me.columnDoubleValue15 = New Global.System.Data.DataColumn("DoubleValue15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue15)
            Me.columnDoubleValue16 = New Global.System.Data.DataColumn("DoubleValue16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue16)
            Me.columnDoubleValue17 = New Global.System.Data.DataColumn("DoubleValue17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue17)
            Me.columnStringValue5 = New Global.System.Data.DataColumn("StringValue5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue5)
            Me.columnBoolValue1 = New Global.System.Data.DataColumn("BoolValue1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoolValue1)
            Me.columnStringValue6 = New Global.System.Data.DataColumn("StringValue6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue6)
            Me.columnStringValue7 = New Global.System.Data.DataColumn("StringValue7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue7)
            Me.columnBoolValue2 = New Global.System.Data.DataColumn("BoolValue2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoolValue2)
            Me.columnDoubleValue18 = New Global.System.Data.DataColumn("DoubleValue18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue18)
            Me.columnDoubleValue19 = New Global.System.Data.DataColumn("DoubleValue19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue19)
            Me.columnDoubleValue20 = New Global.System.Data.DataColumn("DoubleValue20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue20)
            Me.columnDoubleValue21 = New Global.System.Data.DataColumn("DoubleValue21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue21)
            Me.columnDoubleValue22 = New Global.System.Data.DataColumn("DoubleValue22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue22)
            Me.columnDoubleValue23 = New Global.System.Data.DataColumn("DoubleValue23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue23)
            Me.columnDoubleValue24 = New Global.System.Data.DataColumn("DoubleValue24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue24)
            Me.columnDoubleValue25 = New Global.System.Data.DataColumn("DoubleValue25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue25)
            Me.columnDoubleValue26 = New Global.System.Data.DataColumn("DoubleValue26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue26)
            Me.columnDoubleValue27 = New Global.System.Data.DataColumn("DoubleValue27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoubleValue27)
            Me.columnStringValue8 = New Global.System.Data.DataColumn("StringValue8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue8)
            Me.columnIntValue4 = New Global.System.Data.DataColumn("IntValue4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntValue4)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentosDetalleRow2(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentosDetalleRow2)
        End Function
    End Class
    
    Partial Public NotInheritable Class AuditoriaMuestrasRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._sampleTable = CType(Me.Table,AUDITORIA_MuestrasDataTable)
        End Sub
    End Class
    
    Public Class UniversoDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Universo"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UniversoDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class AUDITORIA_ProyectosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AuditoriaProyectoRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AUDITORIA_Proyectos"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUDITORIA_ProyectosDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AuditoriaProyectoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AuditoriaProyectoRow)
        End Function
    End Class
    
    Public Class AUDITORIA_RolesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AuditoriaRolesRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AUDITORIA_Roles"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUDITORIA_RolesDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AuditoriaRolesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AuditoriaRolesRow)
        End Function
    End Class
    
    Public Class AUDITORIA_TiposPruebaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AUDITORIA_TiposPrueba"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUDITORIA_TiposPruebaDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public NotInheritable Class AuditoriaProyectoRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public NotInheritable Class AuditoriaRolesRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public NotInheritable Class TestNoteRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
