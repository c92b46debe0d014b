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
                Me.tableDetalleCuenta.InitClass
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
                Me.tableComprobantes_Diario.InitClass
            End If
        End If
        Me.tableDocumentosDetalle = CType(MyBase.Tables("DocumentosDetalle"),DocumentosDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentosDetalle) Is Nothing) Then
                Me.tableDocumentosDetalle.InitColumns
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
    
End Class
End Namespace
