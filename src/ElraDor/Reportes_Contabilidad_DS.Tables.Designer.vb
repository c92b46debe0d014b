Namespace ElraDor
Partial Public Class Reportes_Contabilidad_DS
    Inherits Global.System.Data.DataSet
    
    Private tableCHEQUES As CHEQUESDataTable
    
    Private tableEstadoCambios As EstadoCambiosDataTable
    
    Private tableEstadoVariaciones As EstadoVariacionesDataTable
    
    Private tableListadoComprobantes As ListadoComprobantesDataTable
    
    Private tableSAT_CFDI As SAT_CFDIDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CHEQUES() As CHEQUESDataTable
        Get
            Return Me.tableCHEQUES
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property EstadoCambios() As EstadoCambiosDataTable
        Get
            Return Me.tableEstadoCambios
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property EstadoVariaciones() As EstadoVariacionesDataTable
        Get
            Return Me.tableEstadoVariaciones
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ListadoComprobantes() As ListadoComprobantesDataTable
        Get
            Return Me.tableListadoComprobantes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property SAT_CFDI() As SAT_CFDIDataTable
        Get
            Return Me.tableSAT_CFDI
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Reportes_Contabilidad_DS"
        Me.tableCHEQUES = New CHEQUESDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES)
        Me.tableEstadoCambios = New EstadoCambiosDataTable()
        MyBase.Tables.Add(Me.tableEstadoCambios)
        Me.tableEstadoVariaciones = New EstadoVariacionesDataTable()
        MyBase.Tables.Add(Me.tableEstadoVariaciones)
        Me.tableListadoComprobantes = New ListadoComprobantesDataTable()
        MyBase.Tables.Add(Me.tableListadoComprobantes)
        Me.tableSAT_CFDI = New SAT_CFDIDataTable()
        MyBase.Tables.Add(Me.tableSAT_CFDI)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCHEQUES = CType(MyBase.Tables("CHEQUES"),CHEQUESDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCHEQUES) Is Nothing)) Then
            Me.tableCHEQUES.InitVars()
        End If
        Me.tableEstadoCambios = CType(MyBase.Tables("EstadoCambios"),EstadoCambiosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableEstadoCambios) Is Nothing)) Then
            Me.tableEstadoCambios.InitVars()
        End If
        Me.tableEstadoVariaciones = CType(MyBase.Tables("EstadoVariaciones"),EstadoVariacionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableEstadoVariaciones) Is Nothing)) Then
            Me.tableEstadoVariaciones.InitVars()
        End If
        Me.tableListadoComprobantes = CType(MyBase.Tables("ListadoComprobantes"),ListadoComprobantesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableListadoComprobantes) Is Nothing)) Then
            Me.tableListadoComprobantes.InitVars()
        End If
        Me.tableSAT_CFDI = CType(MyBase.Tables("SAT_CFDI"),SAT_CFDIDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableSAT_CFDI) Is Nothing)) Then
            Me.tableSAT_CFDI.InitVars()
        End If
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CHEQUESDataTable
        Inherits Global.System.Data.TypedTableBase(Of CHEQUESRow2)
        
        Private columnCHE_FECHA_CONTABLE As Global.System.Data.DataColumn
        
        Private columnCHE_VALOR As Global.System.Data.DataColumn
        
        Private columnCHE_SALDO As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_COBRO As Global.System.Data.DataColumn
        
        Private columnCHE_OBSERVACION As Global.System.Data.DataColumn
        
        Private columnCHE_NUMERO As Global.System.Data.DataColumn
        
        Private columnCHE_DEPOSITABLE As Global.System.Data.DataColumn
        
        Private columnBAN_CODIGO As Global.System.Data.DataColumn
        
        Private columnBAN_NOMBRE As Global.System.Data.DataColumn
        
        Private columnCHE_ENTREGADO As Global.System.Data.DataColumn
        
        Private columnCLI_RAZONSOCIAL1 As Global.System.Data.DataColumn
        
        Private columnCLI_RAZONSOCIAL2 As Global.System.Data.DataColumn
        
        Private columnEMP_RUC As Global.System.Data.DataColumn
        
        Private columnEMP_NOMBRE As Global.System.Data.DataColumn
        
        Private columnEMP_DIRECCION As Global.System.Data.DataColumn
        
        Private columnEMP_TELEFONO1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CHEQUES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_CONTABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_CONTABLE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_VALORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_VALOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_SALDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_SALDO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_COBROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_COBRO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_OBSERVACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_OBSERVACION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_NUMEROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_NUMERO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_DEPOSITABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_DEPOSITABLE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BAN_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAN_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BAN_NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAN_NOMBRE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_ENTREGADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_ENTREGADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CLI_RAZONSOCIAL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLI_RAZONSOCIAL1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CLI_RAZONSOCIAL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLI_RAZONSOCIAL2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_RUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_RUC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_NOMBRE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_DIRECCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DIRECCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_TELEFONO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_TELEFONO1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CHEQUESRow2
            Get
                Return CType(Me.Rows(index),CHEQUESRow2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCHEQUESRow(ByVal row As CHEQUESRow2)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCHEQUESRow() As CHEQUESRow2
            Return CType(Me.NewRow,CHEQUESRow2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CHEQUESDataTable = CType(MyBase.Clone,CHEQUESDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CHEQUESDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCHE_FECHA_CONTABLE = MyBase.Columns("CHE_FECHA_CONTABLE")
            Me.columnCHE_VALOR = MyBase.Columns("CHE_VALOR")
            Me.columnCHE_SALDO = MyBase.Columns("CHE_SALDO")
            Me.columnCHE_FECHA_COBRO = MyBase.Columns("CHE_FECHA_COBRO")
            Me.columnCHE_OBSERVACION = MyBase.Columns("CHE_OBSERVACION")
            Me.columnCHE_NUMERO = MyBase.Columns("CHE_NUMERO")
            Me.columnCHE_DEPOSITABLE = MyBase.Columns("CHE_DEPOSITABLE")
            Me.columnBAN_CODIGO = MyBase.Columns("BAN_CODIGO")
            Me.columnBAN_NOMBRE = MyBase.Columns("BAN_NOMBRE")
            Me.columnCHE_ENTREGADO = MyBase.Columns("CHE_ENTREGADO")
            Me.columnCLI_RAZONSOCIAL1 = MyBase.Columns("CLI_RAZONSOCIAL1")
            Me.columnCLI_RAZONSOCIAL2 = MyBase.Columns("CLI_RAZONSOCIAL2")
            Me.columnEMP_RUC = MyBase.Columns("EMP_RUC")
            Me.columnEMP_NOMBRE = MyBase.Columns("EMP_NOMBRE")
            Me.columnEMP_DIRECCION = MyBase.Columns("EMP_DIRECCION")
            Me.columnEMP_TELEFONO1 = MyBase.Columns("EMP_TELEFONO1")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCHE_FECHA_CONTABLE = New Global.System.Data.DataColumn("CHE_FECHA_CONTABLE", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_CONTABLE)
            Me.columnCHE_VALOR = New Global.System.Data.DataColumn("CHE_VALOR", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_VALOR)
            Me.columnCHE_SALDO = New Global.System.Data.DataColumn("CHE_SALDO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_SALDO)
            Me.columnCHE_FECHA_COBRO = New Global.System.Data.DataColumn("CHE_FECHA_COBRO", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_COBRO)
            Me.columnCHE_OBSERVACION = New Global.System.Data.DataColumn("CHE_OBSERVACION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_OBSERVACION)
            Me.columnCHE_NUMERO = New Global.System.Data.DataColumn("CHE_NUMERO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_NUMERO)
            Me.columnCHE_DEPOSITABLE = New Global.System.Data.DataColumn("CHE_DEPOSITABLE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_DEPOSITABLE)
            Me.columnBAN_CODIGO = New Global.System.Data.DataColumn("BAN_CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAN_CODIGO)
            Me.columnBAN_NOMBRE = New Global.System.Data.DataColumn("BAN_NOMBRE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAN_NOMBRE)
            Me.columnCHE_ENTREGADO = New Global.System.Data.DataColumn("CHE_ENTREGADO", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_ENTREGADO)
            Me.columnCLI_RAZONSOCIAL1 = New Global.System.Data.DataColumn("CLI_RAZONSOCIAL1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLI_RAZONSOCIAL1)
            Me.columnCLI_RAZONSOCIAL2 = New Global.System.Data.DataColumn("CLI_RAZONSOCIAL2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLI_RAZONSOCIAL2)
            Me.columnEMP_RUC = New Global.System.Data.DataColumn("EMP_RUC", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_RUC)
            Me.columnEMP_NOMBRE = New Global.System.Data.DataColumn("EMP_NOMBRE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_NOMBRE)
            Me.columnEMP_DIRECCION = New Global.System.Data.DataColumn("EMP_DIRECCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DIRECCION)
            Me.columnEMP_TELEFONO1 = New Global.System.Data.DataColumn("EMP_TELEFONO1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_TELEFONO1)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CHEQUESRow2(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CHEQUESRow2)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class EstadoCambiosDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstadoCambiosRow)
        
        Private columnEMP_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstadoCambios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstadoCambiosRow
            Get
                Return CType(Me.Rows(index),EstadoCambiosRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddEstadoCambiosRow(ByVal row As EstadoCambiosRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewEstadoCambiosRow() As EstadoCambiosRow
            Return CType(Me.NewRow,EstadoCambiosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstadoCambiosDataTable = CType(MyBase.Clone,EstadoCambiosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstadoCambiosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEMP_ID = MyBase.Columns("EMP_ID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEMP_ID = New Global.System.Data.DataColumn("EMP_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_ID)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstadoCambiosRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstadoCambiosRow)
        End Function

    End Class
    
    Partial Public Class EstadoVariacionesDataTable
        
        Private columnCTA_TIPO As Global.System.Data.DataColumn
        
        Private columnCTA_DESCRIPCION As Global.System.Data.DataColumn
        
        Private columnMON_SALDOINICIAL As Global.System.Data.DataColumn
        
        Private columnMON_VARIACION As Global.System.Data.DataColumn
        
        Private columnMON_SALDOFINAL As Global.System.Data.DataColumn
        
        Private columnACT_SALDOINICIAL As Global.System.Data.DataColumn
        
        Private columnACT_VARIACION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTA_TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTA_TIPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTA_DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTA_DESCRIPCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MON_SALDOINICIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMON_SALDOINICIAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MON_VARIACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMON_VARIACION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MON_SALDOFINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMON_SALDOFINAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ACT_SALDOINICIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACT_SALDOINICIAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ACT_VARIACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACT_VARIACION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EquityVariationRow
            Get
                Return CType(Me.Rows(index),EquityVariationRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddEstadoVariacionesRow(ByVal row As EquityVariationRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewEstadoVariacionesRow() As EquityVariationRow
            Return CType(Me.NewRow,EquityVariationRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstadoVariacionesDataTable = CType(MyBase.Clone,EstadoVariacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstadoVariacionesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnNombreCuenta = MyBase.Columns("NombreCuenta")
            Me.columnSaldoInicial = MyBase.Columns("SaldoInicial")
            Me.columnMovimiento2013 = MyBase.Columns("Movimiento2013")
            Me.columnSaldo2013 = MyBase.Columns("Saldo2013")
            Me.columnMovimiento2014 = MyBase.Columns("Movimiento2014")
            Me.columnSaldo2014 = MyBase.Columns("Saldo2014")
            Me.columnCTA_TIPO = MyBase.Columns("CTA_TIPO")
            Me.columnCTA_DESCRIPCION = MyBase.Columns("CTA_DESCRIPCION")
            Me.columnMON_SALDOINICIAL = MyBase.Columns("MON_SALDOINICIAL")
            Me.columnMON_VARIACION = MyBase.Columns("MON_VARIACION")
            Me.columnMON_SALDOFINAL = MyBase.Columns("MON_SALDOFINAL")
            Me.columnACT_SALDOINICIAL = MyBase.Columns("ACT_SALDOINICIAL")
            Me.columnACT_VARIACION = MyBase.Columns("ACT_VARIACION")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSubcuenta = New Global.System.Data.DataColumn("Subcuenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnNombreCuenta = New Global.System.Data.DataColumn("NombreCuenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCuenta)
            Me.columnSaldoInicial = New Global.System.Data.DataColumn("SaldoInicial", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoInicial)
            Me.columnMovimiento2013 = New Global.System.Data.DataColumn("Movimiento2013", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimiento2013)
            Me.columnSaldo2013 = New Global.System.Data.DataColumn("Saldo2013", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo2013)
            Me.columnMovimiento2014 = New Global.System.Data.DataColumn("Movimiento2014", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimiento2014)
            Me.columnSaldo2014 = New Global.System.Data.DataColumn("Saldo2014", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo2014)
            Me.columnCTA_TIPO = New Global.System.Data.DataColumn("CTA_TIPO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTA_TIPO)
            Me.columnCTA_DESCRIPCION = New Global.System.Data.DataColumn("CTA_DESCRIPCION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTA_DESCRIPCION)
            Me.columnMON_SALDOINICIAL = New Global.System.Data.DataColumn("MON_SALDOINICIAL", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMON_SALDOINICIAL)
            Me.columnMON_VARIACION = New Global.System.Data.DataColumn("MON_VARIACION", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMON_VARIACION)
            Me.columnMON_SALDOFINAL = New Global.System.Data.DataColumn("MON_SALDOFINAL", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMON_SALDOFINAL)
            Me.columnACT_SALDOINICIAL = New Global.System.Data.DataColumn("ACT_SALDOINICIAL", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACT_SALDOINICIAL)
            Me.columnACT_VARIACION = New Global.System.Data.DataColumn("ACT_VARIACION", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACT_VARIACION)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EquityVariationRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EquityVariationRow)
        End Function

    End Class
    
    Partial Public Class ListadoComprobantesDataTable
        
        Private columnEMP_NOMBRE As Global.System.Data.DataColumn
        
        Private columnEMP_RUC As Global.System.Data.DataColumn
        
        Private columnEMP_DIRECCION As Global.System.Data.DataColumn
        
        Private columnCOM_FECHA As Global.System.Data.DataColumn
        
        Private columnCOM_DESCRIPCION As Global.System.Data.DataColumn
        
        Private columnCOM_FECHAANULACION As Global.System.Data.DataColumn
        
        Private columnCOM_TOTALDEBE As Global.System.Data.DataColumn
        
        Private columnCOM_TOTALHABER As Global.System.Data.DataColumn
        
        Private columnCOM_DIFERENCIA As Global.System.Data.DataColumn
        
        Private columnTIP_COMPROBA As Global.System.Data.DataColumn
        
        Private columnCOM_ESTADO As Global.System.Data.DataColumn
        
        Private columnCOM_ANULADO As Global.System.Data.DataColumn
        
        Private columnFEC_APROBADO As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCOM_NUMERO As Global.System.Data.DataColumn
        
        Private columnNRO_ASIENTOCONT As Global.System.Data.DataColumn
        
        Private columnNRO_COMPROBANTE As Global.System.Data.DataColumn
        
        Private columnPROY_CODIGO As Global.System.Data.DataColumn
        
        Private columnPROY_NOMBRE As Global.System.Data.DataColumn
        
        Private columnCEN_CODIGO As Global.System.Data.DataColumn
        
        Private columnAUD_FECHAHORAGREACION As Global.System.Data.DataColumn
        
        Private columnAUD_USUARIOGRABA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListadoComprobantes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_NOMBRE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_RUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_RUC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMP_DIRECCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DIRECCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_FECHA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_DESCRIPCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_FECHAANULACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_FECHAANULACION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_TOTALDEBEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_TOTALDEBE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_TOTALHABERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_TOTALHABER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_DIFERENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_DIFERENCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TIP_COMPROBAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIP_COMPROBA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_ESTADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_ANULADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_ANULADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FEC_APROBADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEC_APROBADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COM_NUMEROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_NUMERO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NRO_ASIENTOCONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRO_ASIENTOCONT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NRO_COMPROBANTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRO_COMPROBANTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PROY_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROY_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PROY_NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROY_NOMBRE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CEN_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEN_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUD_FECHAHORAGREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUD_FECHAHORAGREACION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUD_USUARIOGRABAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUD_USUARIOGRABA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListadoComprobantesRow
            Get
                Return CType(Me.Rows(index),ListadoComprobantesRow)
            End Get
        End Property

        Public Event ListadoComprobantesRowChanging As ListadoComprobantesRowChangeEventHandler
        
    End Class
    
    Partial Public Class SAT_CFDIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SAT_CFDI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSAT_CFDIRow() As SatCfdiRow
            Return CType(Me.NewRow,SatCfdiRow)
        End Function

    End Class
    
    Partial Public Class CHEQUESRow2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCHEQUES = CType(Me.Table,CHEQUESDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatCfdiRow
        Inherits Global.System.Data.DataRow
        
        Private tableSAT_CFDI As SAT_CFDIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSAT_CFDI = CType(Me.Table,SAT_CFDIDataTable)
        End Sub

    End Class
    
    Public Delegate Sub ListadoComprobantesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListadoComprobantesRowChangeEvent)
    
    Public Delegate Sub SAT_CFDIRowChangeEventHandler(ByVal sender As Object, ByVal e As SatCfdiRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ListadoComprobantesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ListadoComprobantesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ListadoComprobantesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ListadoComprobantesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class SatCfdiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SatCfdiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As SatCfdiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As SatCfdiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
End Namespace
