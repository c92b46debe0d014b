Option Strict Off
Option Explicit On

Imports Singletons

Namespace ElraDor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("VELTALIO"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class EngineerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableProductos_Caracteristicas As Productos_CaracteristicasDataTable
    
    Private tableCortesCaja As CortesCajaDataTable
    
    Private tableCortesCajaDetalle As CortesCajaDetalleDataTable
    
    Private tableCortesCajaDenominaciones As CortesCajaDenominacionesDataTable
    
    Private tableCortesCajaDataware As CortesCajaDatawareDataTable
    
    Private tableTiposProductos_Caracteristicas As TiposProductos_CaracteristicasDataTable
    
    Private tableTiposProductos As TiposProductosDataTable
    
    Private tableCortesCajaRetiros As CortesCajaRetirosDataTable
    
    Private tableProductos_Paquetes As Productos_PaquetesDataTable
    
    Private tableProductos_Clasificadores As Productos_ClasificadoresDataTable
    
    Private tableTiposCambios As TiposCambiosDataTable
    
    Private tableProductos_CodigosAlternos As Productos_CodigosAlternosDataTable
    
    Private tableProductos_Paquetes_Detalle As Productos_Paquetes_DetalleDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = CType(PrimaryResource.GetConstant(931672), Global.System.Data.SchemaSerializationMode)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitTableSchemas
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnSchemaCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitClass
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, PrimaryResource.GetConstant(931676) <> 0)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitTables(PrimaryResource.GetConstant(931684) <> 0)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnSchemaCollectionChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = PrimaryResource.GetConstant(931688)) Then
                Me.InitClass
                Return
            End If
        Else
            Dim strSchema As String = CType(info.GetValue(SecondaryResource.GetString2(8716), GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = PrimaryResource.GetConstant(931692)) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                If (Not (ds.Tables(SecondaryResource.GetString2(205961))) Is Nothing) Then
                    MyBase.Tables.Add(New Productos_CaracteristicasDataTable(ds.Tables(SecondaryResource.GetString2(205961))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(2359529))) Is Nothing) Then
                    MyBase.Tables.Add(New CortesCajaDataTable(ds.Tables(SecondaryResource.GetString2(2359529))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(2359550))) Is Nothing) Then
                    MyBase.Tables.Add(New CortesCajaDetalleDataTable(ds.Tables(SecondaryResource.GetString2(2359550))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(2359585))) Is Nothing) Then
                    MyBase.Tables.Add(New CortesCajaDenominacionesDataTable(ds.Tables(SecondaryResource.GetString2(2359585))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(2359634))) Is Nothing) Then
                    MyBase.Tables.Add(New CortesCajaDatawareDataTable(ds.Tables(SecondaryResource.GetString2(2359634))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(206243))) Is Nothing) Then
                    MyBase.Tables.Add(New TiposProductos_CaracteristicasDataTable(ds.Tables(SecondaryResource.GetString2(206243))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(177783))) Is Nothing) Then
                    MyBase.Tables.Add(New TiposProductosDataTable(ds.Tables(SecondaryResource.GetString2(177783))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(2359671))) Is Nothing) Then
                    MyBase.Tables.Add(New CortesCajaRetirosDataTable(ds.Tables(SecondaryResource.GetString2(2359671))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(210501))) Is Nothing) Then
                    MyBase.Tables.Add(New Productos_PaquetesDataTable(ds.Tables(SecondaryResource.GetString2(210501))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(207491))) Is Nothing) Then
                    MyBase.Tables.Add(New Productos_ClasificadoresDataTable(ds.Tables(SecondaryResource.GetString2(207491))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(2359706))) Is Nothing) Then
                    MyBase.Tables.Add(New TiposCambiosDataTable(ds.Tables(SecondaryResource.GetString2(2359706))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(208286))) Is Nothing) Then
                    MyBase.Tables.Add(New Productos_CodigosAlternosDataTable(ds.Tables(SecondaryResource.GetString2(208286))))
                End If
                If (Not (ds.Tables(SecondaryResource.GetString2(211189))) Is Nothing) Then
                    MyBase.Tables.Add(New Productos_Paquetes_DetalleDataTable(ds.Tables(SecondaryResource.GetString2(211189))))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, PrimaryResource.GetConstant(931696) <> 0, CType(PrimaryResource.GetConstant(931700), Global.System.Data.MissingSchemaAction))
                Me.InitTables
            Else
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                Me.InitClass
            End If
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnSchemaCollectionChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Productos_Caracteristicas() As Productos_CaracteristicasDataTable
        Get
            Return Me.tableProductos_Caracteristicas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CortesCaja() As CortesCajaDataTable
        Get
            Return Me.tableCortesCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CortesCajaDetalle() As CortesCajaDetalleDataTable
        Get
            Return Me.tableCortesCajaDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CortesCajaDenominaciones() As CortesCajaDenominacionesDataTable
        Get
            Return Me.tableCortesCajaDenominaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CortesCajaDataware() As CortesCajaDatawareDataTable
        Get
            Return Me.tableCortesCajaDataware
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TiposProductos_Caracteristicas() As TiposProductos_CaracteristicasDataTable
        Get
            Return Me.tableTiposProductos_Caracteristicas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TiposProductos() As TiposProductosDataTable
        Get
            Return Me.tableTiposProductos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CortesCajaRetiros() As CortesCajaRetirosDataTable
        Get
            Return Me.tableCortesCajaRetiros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Productos_Paquetes() As Productos_PaquetesDataTable
        Get
            Return Me.tableProductos_Paquetes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Productos_Clasificadores() As Productos_ClasificadoresDataTable
        Get
            Return Me.tableProductos_Clasificadores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TiposCambios() As TiposCambiosDataTable
        Get
            Return Me.tableTiposCambios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Productos_CodigosAlternos() As Productos_CodigosAlternosDataTable
        Get
            Return Me.tableProductos_CodigosAlternos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Productos_Paquetes_Detalle() As Productos_Paquetes_DetalleDataTable
        Get
            Return Me.tableProductos_Paquetes_Detalle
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
        Me.InitTableSchemas
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EngineerDataSet = CType(MyBase.Clone,EngineerDataSet)
        cln.InitTables
        cln.InitClass
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return PrimaryResource.GetConstant(931564) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return PrimaryResource.GetConstant(931568) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = PrimaryResource.GetConstant(931572)) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables(SecondaryResource.GetString2(205961))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_CaracteristicasDataTable(ds.Tables(SecondaryResource.GetString2(205961))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359529))) Is Nothing) Then
                MyBase.Tables.Add(New CortesCajaDataTable(ds.Tables(SecondaryResource.GetString2(2359529))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359550))) Is Nothing) Then
                MyBase.Tables.Add(New CortesCajaDetalleDataTable(ds.Tables(SecondaryResource.GetString2(2359550))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359585))) Is Nothing) Then
                MyBase.Tables.Add(New CortesCajaDenominacionesDataTable(ds.Tables(SecondaryResource.GetString2(2359585))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359634))) Is Nothing) Then
                MyBase.Tables.Add(New CortesCajaDatawareDataTable(ds.Tables(SecondaryResource.GetString2(2359634))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(206243))) Is Nothing) Then
                MyBase.Tables.Add(New TiposProductos_CaracteristicasDataTable(ds.Tables(SecondaryResource.GetString2(206243))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(177783))) Is Nothing) Then
                MyBase.Tables.Add(New TiposProductosDataTable(ds.Tables(SecondaryResource.GetString2(177783))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359671))) Is Nothing) Then
                MyBase.Tables.Add(New CortesCajaRetirosDataTable(ds.Tables(SecondaryResource.GetString2(2359671))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(210501))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_PaquetesDataTable(ds.Tables(SecondaryResource.GetString2(210501))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(207491))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_ClasificadoresDataTable(ds.Tables(SecondaryResource.GetString2(207491))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359706))) Is Nothing) Then
                MyBase.Tables.Add(New TiposCambiosDataTable(ds.Tables(SecondaryResource.GetString2(2359706))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(208286))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_CodigosAlternosDataTable(ds.Tables(SecondaryResource.GetString2(208286))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(211189))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_Paquetes_DetalleDataTable(ds.Tables(SecondaryResource.GetString2(211189))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, PrimaryResource.GetConstant(931576) <> 0, CType(PrimaryResource.GetConstant(931580), Global.System.Data.MissingSchemaAction))
            Me.InitTables
        Else
            Me.ReadXml(reader)
            Me.InitTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, SingletonHolder37729.TextEncoding))
        stream.Position = PrimaryResource.GetConstant(931584)
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), SchemaNamespace.ValidationHandler)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitTables()
        Me.InitTables(PrimaryResource.GetConstant(931588) <> 0)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitTables(ByVal initTable As Boolean)
        Me.tableProductos_Caracteristicas = CType(MyBase.Tables(SecondaryResource.GetString2(205961)),Productos_CaracteristicasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_Caracteristicas) Is Nothing) Then
                Me.tableProductos_Caracteristicas.InitColumns
            End If
        End If
        Me.tableCortesCaja = CType(MyBase.Tables(SecondaryResource.GetString2(2359529)),CortesCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCortesCaja) Is Nothing) Then
                Me.tableCortesCaja.InitVars
            End If
        End If
        Me.tableCortesCajaDetalle = CType(MyBase.Tables(SecondaryResource.GetString2(2359550)),CortesCajaDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCortesCajaDetalle) Is Nothing) Then
                Me.tableCortesCajaDetalle.InitVars
            End If
        End If
        Me.tableCortesCajaDenominaciones = CType(MyBase.Tables(SecondaryResource.GetString2(2359585)),CortesCajaDenominacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCortesCajaDenominaciones) Is Nothing) Then
                Me.tableCortesCajaDenominaciones.InitVars
            End If
        End If
        Me.tableCortesCajaDataware = CType(MyBase.Tables(SecondaryResource.GetString2(2359634)),CortesCajaDatawareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCortesCajaDataware) Is Nothing) Then
                Me.tableCortesCajaDataware.InitVars
            End If
        End If
        Me.tableTiposProductos_Caracteristicas = CType(MyBase.Tables(SecondaryResource.GetString2(206243)),TiposProductos_CaracteristicasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTiposProductos_Caracteristicas) Is Nothing) Then
                Me.tableTiposProductos_Caracteristicas.InitVars
            End If
        End If
        Me.tableTiposProductos = CType(MyBase.Tables(SecondaryResource.GetString2(177783)),TiposProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTiposProductos) Is Nothing) Then
                Me.tableTiposProductos.InitVars
            End If
        End If
        Me.tableCortesCajaRetiros = CType(MyBase.Tables(SecondaryResource.GetString2(2359671)),CortesCajaRetirosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCortesCajaRetiros) Is Nothing) Then
                Me.tableCortesCajaRetiros.InitVars
            End If
        End If
        Me.tableProductos_Paquetes = CType(MyBase.Tables(SecondaryResource.GetString2(210501)),Productos_PaquetesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_Paquetes) Is Nothing) Then
                Me.tableProductos_Paquetes.InitVars
            End If
        End If
        Me.tableProductos_Clasificadores = CType(MyBase.Tables(SecondaryResource.GetString2(207491)),Productos_ClasificadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_Clasificadores) Is Nothing) Then
                Me.tableProductos_Clasificadores.InitVars
            End If
        End If
        Me.tableTiposCambios = CType(MyBase.Tables(SecondaryResource.GetString2(2359706)),TiposCambiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTiposCambios) Is Nothing) Then
                Me.tableTiposCambios.InitVars
            End If
        End If
        Me.tableProductos_CodigosAlternos = CType(MyBase.Tables(SecondaryResource.GetString2(208286)),Productos_CodigosAlternosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_CodigosAlternos) Is Nothing) Then
                Me.tableProductos_CodigosAlternos.InitVars
            End If
        End If
        Me.tableProductos_Paquetes_Detalle = CType(MyBase.Tables(SecondaryResource.GetString2(211189)),Productos_Paquetes_DetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_Paquetes_Detalle) Is Nothing) Then
                Me.tableProductos_Paquetes_Detalle.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitTableSchemas()
        Me.DataSetName = SecondaryResource.GetString2(206012)
        Me.Prefix = ""
        Me.Namespace = SecondaryResource.GetString2(2359731)
        Me.EnforceConstraints = PrimaryResource.GetConstant(931592) <> 0
        Me.SchemaSerializationMode = CType(PrimaryResource.GetConstant(931596), Global.System.Data.SchemaSerializationMode)
        Me.tableProductos_Caracteristicas = New Productos_CaracteristicasDataTable
        MyBase.Tables.Add(Me.tableProductos_Caracteristicas)
        Me.tableCortesCaja = New CortesCajaDataTable
        MyBase.Tables.Add(Me.tableCortesCaja)
        Me.tableCortesCajaDetalle = New CortesCajaDetalleDataTable(PrimaryResource.GetConstant(931600) <> 0)
        MyBase.Tables.Add(Me.tableCortesCajaDetalle)
        Me.tableCortesCajaDenominaciones = New CortesCajaDenominacionesDataTable
        MyBase.Tables.Add(Me.tableCortesCajaDenominaciones)
        Me.tableCortesCajaDataware = New CortesCajaDatawareDataTable
        MyBase.Tables.Add(Me.tableCortesCajaDataware)
        Me.tableTiposProductos_Caracteristicas = New TiposProductos_CaracteristicasDataTable
        MyBase.Tables.Add(Me.tableTiposProductos_Caracteristicas)
        Me.tableTiposProductos = New TiposProductosDataTable
        MyBase.Tables.Add(Me.tableTiposProductos)
        Me.tableCortesCajaRetiros = New CortesCajaRetirosDataTable
        MyBase.Tables.Add(Me.tableCortesCajaRetiros)
        Me.tableProductos_Paquetes = New Productos_PaquetesDataTable
        MyBase.Tables.Add(Me.tableProductos_Paquetes)
        Me.tableProductos_Clasificadores = New Productos_ClasificadoresDataTable
        MyBase.Tables.Add(Me.tableProductos_Clasificadores)
        Me.tableTiposCambios = New TiposCambiosDataTable
        MyBase.Tables.Add(Me.tableTiposCambios)
        Me.tableProductos_CodigosAlternos = New Productos_CodigosAlternosDataTable
        MyBase.Tables.Add(Me.tableProductos_CodigosAlternos)
        Me.tableProductos_Paquetes_Detalle = New Productos_Paquetes_DetalleDataTable
        MyBase.Tables.Add(Me.tableProductos_Paquetes_Detalle)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function IsRelationNamesEnforced() As Boolean
        Return PrimaryResource.GetConstant(931604) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function IsNestedRelationsEnabled() As Boolean
        Return PrimaryResource.GetConstant(931608) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function AreConstraintsEnabled() As Boolean
        Return PrimaryResource.GetConstant(931612) <> 0
    End Function
    
End Class
End Namespace
