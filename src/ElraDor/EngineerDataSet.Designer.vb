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
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = PrimaryResource.GetConstant(931584)
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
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
                Me.tableProductos_Caracteristicas.InitVars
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
    
    
    'Called by the constructors after the tables are in place; no further setup for it is known.
    Private Sub InitClass()
    End Sub
    
    Private Sub OnSchemaCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitTables
        End If
    End Sub
    
    Public Class Productos_CaracteristicasDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Caracteristicas"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_CaracteristicasDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class CortesCajaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CortesCaja"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CortesCajaDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class CortesCajaDetalleDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CortesCajaDetalle"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        'What the flag selects is unknown.
        Friend Sub New(ByVal initTable As Boolean)
            Me.New()
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CortesCajaDetalleDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class CortesCajaDenominacionesDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CortesCajaDenominaciones"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CortesCajaDenominacionesDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class CortesCajaDatawareDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CortesCajaDataware"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CortesCajaDatawareDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class TiposProductos_CaracteristicasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CaracteristicasRow)
        
        Private columnTipoProductoNombre As Global.System.Data.DataColumn
        
        Private columnTipoProductoCodigo As Global.System.Data.DataColumn
        
        Private columnTipoProductoId As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TiposProductos_Caracteristicas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TipoProductoNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoNombre
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoCodigo
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoId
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CaracteristicasRow
            Get
                Return CType(Me.Rows(index),CaracteristicasRow)
            End Get
        End Property
        
        Public Function NewCaracteristicasRow() As CaracteristicasRow
            Return CType(Me.NewRow,CaracteristicasRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TiposProductos_CaracteristicasDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnTipoProductoNombre = MyBase.Columns("TipoProductoNombre")
            Me.columnTipoProductoCodigo = MyBase.Columns("TipoProductoCodigo")
            Me.columnTipoProductoId = MyBase.Columns("TipoProductoId")
        End Sub
        
        Private Sub InitClass()
            Me.columnTipoProductoNombre = New Global.System.Data.DataColumn("TipoProductoNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoNombre)
            Me.columnTipoProductoCodigo = New Global.System.Data.DataColumn("TipoProductoCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoCodigo)
            Me.columnTipoProductoId = New Global.System.Data.DataColumn("TipoProductoId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoId)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CaracteristicasRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CaracteristicasRow)
        End Function
    End Class
    
    Public Class TiposProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductTypeRow)
        
        Private columnTipoProductoId As Global.System.Data.DataColumn
        
        Private columnTipoProductoNombre As Global.System.Data.DataColumn
        
        Private columnTipoProductoCodigo As Global.System.Data.DataColumn
        
        Private columnTipoProductoFechaCreacion As Global.System.Data.DataColumn
        
        Private columnTipoProductoRecetario As Global.System.Data.DataColumn
        
        Private columnTipoProductoPlatillo As Global.System.Data.DataColumn
        
        Private columnTipoProductoProducto As Global.System.Data.DataColumn
        
        Private columnTipoProductoCategoria As Global.System.Data.DataColumn
        
        Private columnTipoProductoCodBarras As Global.System.Data.DataColumn
        
        Private columnTipoProductoTara As Global.System.Data.DataColumn
        
        Private columnTipoProductoVendido As Global.System.Data.DataColumn
        
        Private columnTipoProductoComprado As Global.System.Data.DataColumn
        
        Private columnTipoProductoReciclable As Global.System.Data.DataColumn
        
        Private columnTipoProductoRetornable As Global.System.Data.DataColumn
        
        Private columnTipoProductoTieneIeps As Global.System.Data.DataColumn
        
        Private columnTipoProductoAplicaPropinas As Global.System.Data.DataColumn
        
        Private columnTipoProductoImprimirTickets As Global.System.Data.DataColumn
        
        Private columnTipoProductoRecetaOpcional As Global.System.Data.DataColumn
        
        Private columnTipoProductoPermitirDevoluciones As Global.System.Data.DataColumn
        
        Private columnTipoProductoSeCaducaNumeroSerie As Global.System.Data.DataColumn
        
        Private columnTipoProductoEsClaveProductoSat As Global.System.Data.DataColumn
        
        Private columnTipoProductoPorcentajeDesMax As Global.System.Data.DataColumn
        
        Private columnTipoProductoUnidadMedida As Global.System.Data.DataColumn
        
        Private columnTipoProductoVendeCaja As Global.System.Data.DataColumn
        
        Private columnTipoProductoCosto As Global.System.Data.DataColumn
        
        Private columnTipoProductoPorcentajeUtilidad As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TiposProductos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TipoProductoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoId
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoNombre
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoCodigo
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoFechaCreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoFechaCreacion
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoRecetarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoRecetario
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoPlatilloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoPlatillo
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoProducto
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoCategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoCategoria
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoCodBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoCodBarras
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoTaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoTara
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoVendidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoVendido
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoCompradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoComprado
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoReciclableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoReciclable
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoRetornableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoRetornable
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoTieneIepsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoTieneIeps
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoAplicaPropinasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoAplicaPropinas
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoImprimirTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoImprimirTickets
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoRecetaOpcionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoRecetaOpcional
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoPermitirDevolucionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoPermitirDevoluciones
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoSeCaducaNumeroSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoSeCaducaNumeroSerie
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoEsClaveProductoSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoEsClaveProductoSat
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoPorcentajeDesMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoPorcentajeDesMax
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoUnidadMedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoUnidadMedida
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoVendeCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoVendeCaja
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoCosto
            End Get
        End Property
        
        Public ReadOnly Property TipoProductoPorcentajeUtilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoPorcentajeUtilidad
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductTypeRow
            Get
                Return CType(Me.Rows(index),ProductTypeRow)
            End Get
        End Property
        
        Public Function NewProductTypeRow() As ProductTypeRow
            Return CType(Me.NewRow,ProductTypeRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TiposProductosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnTipoProductoId = MyBase.Columns("TipoProductoId")
            Me.columnTipoProductoNombre = MyBase.Columns("TipoProductoNombre")
            Me.columnTipoProductoCodigo = MyBase.Columns("TipoProductoCodigo")
            Me.columnTipoProductoFechaCreacion = MyBase.Columns("TipoProductoFechaCreacion")
            Me.columnTipoProductoRecetario = MyBase.Columns("TipoProductoRecetario")
            Me.columnTipoProductoPlatillo = MyBase.Columns("TipoProductoPlatillo")
            Me.columnTipoProductoProducto = MyBase.Columns("TipoProductoProducto")
            Me.columnTipoProductoCategoria = MyBase.Columns("TipoProductoCategoria")
            Me.columnTipoProductoCodBarras = MyBase.Columns("TipoProductoCodBarras")
            Me.columnTipoProductoTara = MyBase.Columns("TipoProductoTara")
            Me.columnTipoProductoVendido = MyBase.Columns("TipoProductoVendido")
            Me.columnTipoProductoComprado = MyBase.Columns("TipoProductoComprado")
            Me.columnTipoProductoReciclable = MyBase.Columns("TipoProductoReciclable")
            Me.columnTipoProductoRetornable = MyBase.Columns("TipoProductoRetornable")
            Me.columnTipoProductoTieneIeps = MyBase.Columns("TipoProductoTieneIeps")
            Me.columnTipoProductoAplicaPropinas = MyBase.Columns("TipoProductoAplicaPropinas")
            Me.columnTipoProductoImprimirTickets = MyBase.Columns("TipoProductoImprimirTickets")
            Me.columnTipoProductoRecetaOpcional = MyBase.Columns("TipoProductoRecetaOpcional")
            Me.columnTipoProductoPermitirDevoluciones = MyBase.Columns("TipoProductoPermitirDevoluciones")
            Me.columnTipoProductoSeCaducaNumeroSerie = MyBase.Columns("TipoProductoSeCaducaNumeroSerie")
            Me.columnTipoProductoEsClaveProductoSat = MyBase.Columns("TipoProductoEsClaveProductoSat")
            Me.columnTipoProductoPorcentajeDesMax = MyBase.Columns("TipoProductoPorcentajeDesMax")
            Me.columnTipoProductoUnidadMedida = MyBase.Columns("TipoProductoUnidadMedida")
            Me.columnTipoProductoVendeCaja = MyBase.Columns("TipoProductoVendeCaja")
            Me.columnTipoProductoCosto = MyBase.Columns("TipoProductoCosto")
            Me.columnTipoProductoPorcentajeUtilidad = MyBase.Columns("TipoProductoPorcentajeUtilidad")
        End Sub
        
        Private Sub InitClass()
            Me.columnTipoProductoId = New Global.System.Data.DataColumn("TipoProductoId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoId)
            Me.columnTipoProductoNombre = New Global.System.Data.DataColumn("TipoProductoNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoNombre)
            Me.columnTipoProductoCodigo = New Global.System.Data.DataColumn("TipoProductoCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoCodigo)
            Me.columnTipoProductoFechaCreacion = New Global.System.Data.DataColumn("TipoProductoFechaCreacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoFechaCreacion)
            Me.columnTipoProductoRecetario = New Global.System.Data.DataColumn("TipoProductoRecetario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoRecetario)
            Me.columnTipoProductoPlatillo = New Global.System.Data.DataColumn("TipoProductoPlatillo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoPlatillo)
            Me.columnTipoProductoProducto = New Global.System.Data.DataColumn("TipoProductoProducto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoProducto)
            Me.columnTipoProductoCategoria = New Global.System.Data.DataColumn("TipoProductoCategoria", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoCategoria)
            Me.columnTipoProductoCodBarras = New Global.System.Data.DataColumn("TipoProductoCodBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoCodBarras)
            Me.columnTipoProductoTara = New Global.System.Data.DataColumn("TipoProductoTara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoTara)
            Me.columnTipoProductoVendido = New Global.System.Data.DataColumn("TipoProductoVendido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoVendido)
            Me.columnTipoProductoComprado = New Global.System.Data.DataColumn("TipoProductoComprado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoComprado)
            Me.columnTipoProductoReciclable = New Global.System.Data.DataColumn("TipoProductoReciclable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoReciclable)
            Me.columnTipoProductoRetornable = New Global.System.Data.DataColumn("TipoProductoRetornable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoRetornable)
            Me.columnTipoProductoTieneIeps = New Global.System.Data.DataColumn("TipoProductoTieneIeps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoTieneIeps)
            Me.columnTipoProductoAplicaPropinas = New Global.System.Data.DataColumn("TipoProductoAplicaPropinas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoAplicaPropinas)
            Me.columnTipoProductoImprimirTickets = New Global.System.Data.DataColumn("TipoProductoImprimirTickets", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoImprimirTickets)
            Me.columnTipoProductoRecetaOpcional = New Global.System.Data.DataColumn("TipoProductoRecetaOpcional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoRecetaOpcional)
            Me.columnTipoProductoPermitirDevoluciones = New Global.System.Data.DataColumn("TipoProductoPermitirDevoluciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoPermitirDevoluciones)
            Me.columnTipoProductoSeCaducaNumeroSerie = New Global.System.Data.DataColumn("TipoProductoSeCaducaNumeroSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoSeCaducaNumeroSerie)
            Me.columnTipoProductoEsClaveProductoSat = New Global.System.Data.DataColumn("TipoProductoEsClaveProductoSat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoEsClaveProductoSat)
            Me.columnTipoProductoPorcentajeDesMax = New Global.System.Data.DataColumn("TipoProductoPorcentajeDesMax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoPorcentajeDesMax)
            Me.columnTipoProductoUnidadMedida = New Global.System.Data.DataColumn("TipoProductoUnidadMedida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoUnidadMedida)
            Me.columnTipoProductoVendeCaja = New Global.System.Data.DataColumn("TipoProductoVendeCaja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoVendeCaja)
            Me.columnTipoProductoCosto = New Global.System.Data.DataColumn("TipoProductoCosto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoCosto)
            Me.columnTipoProductoPorcentajeUtilidad = New Global.System.Data.DataColumn("TipoProductoPorcentajeUtilidad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoPorcentajeUtilidad)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductTypeRow)
        End Function
    End Class
    
    Public Class CortesCajaRetirosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CashWithdrawalCutRow)
        
        Private columnCorteRetiroId As Global.System.Data.DataColumn
        
        Private columnCorteRetiroEmpresaId As Global.System.Data.DataColumn
        
        Private columnCorteRetiroFecha As Global.System.Data.DataColumn
        
        Private columnCorteRetiroUsuario As Global.System.Data.DataColumn
        
        Private columnCorteRetiroMonto As Global.System.Data.DataColumn
        
        Private columnCorteRetiroEfectivo As Global.System.Data.DataColumn
        
        Private columnCorteRetiroFechaCreacion As Global.System.Data.DataColumn
        
        Private columnCorteRetiroTerminal As Global.System.Data.DataColumn
        
        Private columnCorteRetiroFechaActualizacion As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CortesCajaRetiros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property CorteRetiroIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroId
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroEmpresaIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroEmpresaId
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroFecha
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroUsuario
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroMontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroMonto
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroEfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroEfectivo
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroFechaCreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroFechaCreacion
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroTerminal
            End Get
        End Property
        
        Public ReadOnly Property CorteRetiroFechaActualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorteRetiroFechaActualizacion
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CashWithdrawalCutRow
            Get
                Return CType(Me.Rows(index),CashWithdrawalCutRow)
            End Get
        End Property
        
        Public Function NewCashWithdrawalCutRow() As CashWithdrawalCutRow
            Return CType(Me.NewRow,CashWithdrawalCutRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CortesCajaRetirosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnCorteRetiroId = MyBase.Columns("CorteRetiroId")
            Me.columnCorteRetiroEmpresaId = MyBase.Columns("CorteRetiroEmpresaId")
            Me.columnCorteRetiroFecha = MyBase.Columns("CorteRetiroFecha")
            Me.columnCorteRetiroUsuario = MyBase.Columns("CorteRetiroUsuario")
            Me.columnCorteRetiroMonto = MyBase.Columns("CorteRetiroMonto")
            Me.columnCorteRetiroEfectivo = MyBase.Columns("CorteRetiroEfectivo")
            Me.columnCorteRetiroFechaCreacion = MyBase.Columns("CorteRetiroFechaCreacion")
            Me.columnCorteRetiroTerminal = MyBase.Columns("CorteRetiroTerminal")
            Me.columnCorteRetiroFechaActualizacion = MyBase.Columns("CorteRetiroFechaActualizacion")
        End Sub
        
        Private Sub InitClass()
            Me.columnCorteRetiroId = New Global.System.Data.DataColumn("CorteRetiroId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroId)
            Me.columnCorteRetiroEmpresaId = New Global.System.Data.DataColumn("CorteRetiroEmpresaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroEmpresaId)
            Me.columnCorteRetiroFecha = New Global.System.Data.DataColumn("CorteRetiroFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroFecha)
            Me.columnCorteRetiroUsuario = New Global.System.Data.DataColumn("CorteRetiroUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroUsuario)
            Me.columnCorteRetiroMonto = New Global.System.Data.DataColumn("CorteRetiroMonto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroMonto)
            Me.columnCorteRetiroEfectivo = New Global.System.Data.DataColumn("CorteRetiroEfectivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroEfectivo)
            Me.columnCorteRetiroFechaCreacion = New Global.System.Data.DataColumn("CorteRetiroFechaCreacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroFechaCreacion)
            Me.columnCorteRetiroTerminal = New Global.System.Data.DataColumn("CorteRetiroTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroTerminal)
            Me.columnCorteRetiroFechaActualizacion = New Global.System.Data.DataColumn("CorteRetiroFechaActualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorteRetiroFechaActualizacion)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CashWithdrawalCutRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CashWithdrawalCutRow)
        End Function
    End Class
    
    Public Class Productos_PaquetesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductPackageRow)
        
        Private columnProductoPaqueteId As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteDevolucionPrecio As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteMoneda As Global.System.Data.DataColumn
        
        Private columnProductoPaquetePrecio As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteReferencia As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteAplicacionPrecio As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteProductoId As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteCantidad As Global.System.Data.DataColumn
        
        Private columnProductoPaqueteConfiguracion As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Paquetes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ProductoPaqueteIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteId
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteDevolucionPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteDevolucionPrecio
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteMoneda
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaquetePrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaquetePrecio
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteReferencia
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteAplicacionPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteAplicacionPrecio
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteProductoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteProductoId
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteCantidad
            End Get
        End Property
        
        Public ReadOnly Property ProductoPaqueteConfiguracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoPaqueteConfiguracion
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductPackageRow
            Get
                Return CType(Me.Rows(index),ProductPackageRow)
            End Get
        End Property
        
        Public Function NewProductPackageRow() As ProductPackageRow
            Return CType(Me.NewRow,ProductPackageRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_PaquetesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnProductoPaqueteId = MyBase.Columns("ProductoPaqueteId")
            Me.columnProductoPaqueteDevolucionPrecio = MyBase.Columns("ProductoPaqueteDevolucionPrecio")
            Me.columnProductoPaqueteMoneda = MyBase.Columns("ProductoPaqueteMoneda")
            Me.columnProductoPaquetePrecio = MyBase.Columns("ProductoPaquetePrecio")
            Me.columnProductoPaqueteReferencia = MyBase.Columns("ProductoPaqueteReferencia")
            Me.columnProductoPaqueteAplicacionPrecio = MyBase.Columns("ProductoPaqueteAplicacionPrecio")
            Me.columnProductoPaqueteProductoId = MyBase.Columns("ProductoPaqueteProductoId")
            Me.columnProductoPaqueteCantidad = MyBase.Columns("ProductoPaqueteCantidad")
            Me.columnProductoPaqueteConfiguracion = MyBase.Columns("ProductoPaqueteConfiguracion")
        End Sub
        
        Private Sub InitClass()
            Me.columnProductoPaqueteId = New Global.System.Data.DataColumn("ProductoPaqueteId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteId)
            Me.columnProductoPaqueteDevolucionPrecio = New Global.System.Data.DataColumn("ProductoPaqueteDevolucionPrecio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteDevolucionPrecio)
            Me.columnProductoPaqueteMoneda = New Global.System.Data.DataColumn("ProductoPaqueteMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteMoneda)
            Me.columnProductoPaquetePrecio = New Global.System.Data.DataColumn("ProductoPaquetePrecio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaquetePrecio)
            Me.columnProductoPaqueteReferencia = New Global.System.Data.DataColumn("ProductoPaqueteReferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteReferencia)
            Me.columnProductoPaqueteAplicacionPrecio = New Global.System.Data.DataColumn("ProductoPaqueteAplicacionPrecio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteAplicacionPrecio)
            Me.columnProductoPaqueteProductoId = New Global.System.Data.DataColumn("ProductoPaqueteProductoId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteProductoId)
            Me.columnProductoPaqueteCantidad = New Global.System.Data.DataColumn("ProductoPaqueteCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteCantidad)
            Me.columnProductoPaqueteConfiguracion = New Global.System.Data.DataColumn("ProductoPaqueteConfiguracion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductoPaqueteConfiguracion)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductPackageRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductPackageRow)
        End Function
    End Class
    
    Public Class Productos_ClasificadoresDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Clasificadores"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_ClasificadoresDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class TiposCambiosDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TiposCambios"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TiposCambiosDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class Productos_CodigosAlternosDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_CodigosAlternos"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_CodigosAlternosDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Public Class Productos_Paquetes_DetalleDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Paquetes_Detalle"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_Paquetes_DetalleDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public NotInheritable Class CaracteristicasRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._featureTable = CType(Me.Table,TiposProductos_CaracteristicasDataTable)
        End Sub
    End Class
    
End Class
End Namespace
