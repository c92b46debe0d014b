Option Strict Off
Option Explicit On

Namespace ElraDor


Partial Public Class EJECUVITO_DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _SystemMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemMenuRow)
        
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
            Me.Rows.Add(row)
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
    
End Class
End Namespace
