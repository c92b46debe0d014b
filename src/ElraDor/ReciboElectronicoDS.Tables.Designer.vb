Namespace ElraDor
Partial Public Class ReciboElectronicoDS
    Inherits Global.System.Data.DataSet
    
    Private tableCHEQUES As CHEQUESDataTable
    
    Private tableDocumentos As DocumentosDataTable
    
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
    Public ReadOnly Property Documentos() As DocumentosDataTable
        Get
            Return Me.tableDocumentos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ReciboElectronicoDS"
        Me.tableCHEQUES = New CHEQUESDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES)
        Me.tableDocumentos = New DocumentosDataTable()
        MyBase.Tables.Add(Me.tableDocumentos)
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
        Me.tableDocumentos = CType(MyBase.Tables("Documentos"),DocumentosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentos) Is Nothing)) Then
            Me.tableDocumentos.InitVars()
        End If
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CHEQUESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChequeRow)
        
        Private columnCHE_ID As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA As Global.System.Data.DataColumn
        
        Private columnCHE_SUC_ID As Global.System.Data.DataColumn
        
        Private columnCHE_MONTO As Global.System.Data.DataColumn
        
        Private columnCHE_A_NOMBRE_DE As Global.System.Data.DataColumn
        
        Private columnCHE_CONCEPTO As Global.System.Data.DataColumn
        
        Private columnCHE_VAL_ID As Global.System.Data.DataColumn
        
        Private columnCHE_DOCUMENTO As Global.System.Data.DataColumn
        
        Private columnCHE_REFERENCIA As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_VENCIMIENTO As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_ORIGEN As Global.System.Data.DataColumn
        
        Private columnCHE_PLAZA As Global.System.Data.DataColumn
        
        Private columnCHE_SERIE As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_ENVIO As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_LIQUIDADO As Global.System.Data.DataColumn
        
        Private columnCHE_COM_TDO_ID As Global.System.Data.DataColumn
        
        Private columnCHE_TC As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_PAGO As Global.System.Data.DataColumn
        
        Private columnCHE_NUMERO As Global.System.Data.DataColumn
        
        Private columnCHE_OBSERVADO As Global.System.Data.DataColumn
        
        Private columnCHE_MONTO_ORIGEN As Global.System.Data.DataColumn
        
        Private columnCHE_CUENTA As Global.System.Data.DataColumn
        
        Private columnCHE_CLIENTE As Global.System.Data.DataColumn
        
        Private columnCHE_USA_RESPALDO As Global.System.Data.DataColumn
        
        Private columnCHE_FECMOD As Global.System.Data.DataColumn
        
        Private columnCHE_USR_MODIF As Global.System.Data.DataColumn
        
        Private columnCHE_COM_CODIGO As Global.System.Data.DataColumn
        
        Private columnCHE_MON_CODIGO As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_CONVERSION As Global.System.Data.DataColumn
        
        Private columnCHE_USUARIO As Global.System.Data.DataColumn
        
        Private columnCHE_FECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnCHE_BANCO_LIBERADOR As Global.System.Data.DataColumn
        
        Private columnCHE_BANCO_PAGADOR As Global.System.Data.DataColumn
        
        Private columnCHE_CJE_ID As Global.System.Data.DataColumn
        
        Private columnCHE_ENTIDAD_FINANCIERA As Global.System.Data.DataColumn
        
        Private columnCHE_TIPO_CUENTA As Global.System.Data.DataColumn
        
        Private columnCHE_ESTADO As Global.System.Data.DataColumn
        
        Private columnCHE_NEGOCIABLE As Global.System.Data.DataColumn
        
        Private columnCHE_NOTAS As Global.System.Data.DataColumn
        
        Private columnCHE_MON_ID As Global.System.Data.DataColumn
        
        Private columnCHE_CUENTA_ORIGEN As Global.System.Data.DataColumn
        
        Private columnChequeText1 As Global.System.Data.DataColumn
        
        Private columnChequeText2 As Global.System.Data.DataColumn
        
        Private columnChequeText3 As Global.System.Data.DataColumn
        
        Private columnChequeText4 As Global.System.Data.DataColumn
        
        Private columnChequeText5 As Global.System.Data.DataColumn
        
        Private columnChequeText6 As Global.System.Data.DataColumn
        
        Private columnChequeText7 As Global.System.Data.DataColumn
        
        Private columnChequeAmount1 As Global.System.Data.DataColumn
        
        Private columnChequeAmount2 As Global.System.Data.DataColumn
        
        Private columnChequeAmount3 As Global.System.Data.DataColumn
        
        Private columnChequeFlag1 As Global.System.Data.DataColumn
        
        Private columnChequeFlag2 As Global.System.Data.DataColumn
        
        Private columnChequeFlag3 As Global.System.Data.DataColumn
        
        Private columnChequeAmount4 As Global.System.Data.DataColumn
        
        Private columnChequeAmount5 As Global.System.Data.DataColumn
        
        Private columnChequeAmount6 As Global.System.Data.DataColumn
        
        Private columnChequeAmount7 As Global.System.Data.DataColumn
        
        Private columnChequeText8 As Global.System.Data.DataColumn
        
        Private columnChequeText9 As Global.System.Data.DataColumn
        
        Private columnChequeDate1 As Global.System.Data.DataColumn
        
        Private columnChequeText10 As Global.System.Data.DataColumn
        
        Private columnChequeText11 As Global.System.Data.DataColumn
        
        Private columnChequeText12 As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property CHE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_SUC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_SUC_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_MONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_MONTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_A_NOMBRE_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_A_NOMBRE_DE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_CONCEPTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_CONCEPTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_VAL_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_VAL_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_DOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_DOCUMENTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_REFERENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_REFERENCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_VENCIMIENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_VENCIMIENTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_ORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_PLAZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_PLAZA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_SERIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_SERIE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_ENVIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_ENVIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_LIQUIDADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_LIQUIDADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_COM_TDO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_COM_TDO_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_TCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_TC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_PAGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_PAGO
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
        Public ReadOnly Property CHE_OBSERVADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_OBSERVADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_MONTO_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_MONTO_ORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_CUENTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_CUENTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_CLIENTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_USA_RESPALDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_USA_RESPALDO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECMODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECMOD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_USR_MODIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_USR_MODIF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_COM_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_COM_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_MON_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_MON_CODIGO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_CONVERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_CONVERSION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_USUARIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_FECHA_CREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_FECHA_CREACION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_BANCO_LIBERADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_BANCO_LIBERADOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_BANCO_PAGADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_BANCO_PAGADOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_CJE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_CJE_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_ENTIDAD_FINANCIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_ENTIDAD_FINANCIERA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_TIPO_CUENTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_TIPO_CUENTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_ESTADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_NEGOCIABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_NEGOCIABLE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_NOTASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_NOTAS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_MON_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_MON_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CHE_CUENTA_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHE_CUENTA_ORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeFlag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeFlag1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeFlag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeFlag2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeFlag3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeFlag3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeAmount7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeAmount7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeDate1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChequeText12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeText12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChequeRow
            Get
                Return CType(Me.Rows(index),ChequeRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCHEQUESRow(ByVal row As ChequeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCHEQUESRow() As ChequeRow
            Return CType(Me.NewRow,ChequeRow)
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
            Me.columnCHE_ID = MyBase.Columns("CHE_ID")
            Me.columnCHE_FECHA = MyBase.Columns("CHE_FECHA")
            Me.columnCHE_SUC_ID = MyBase.Columns("CHE_SUC_ID")
            Me.columnCHE_MONTO = MyBase.Columns("CHE_MONTO")
            Me.columnCHE_A_NOMBRE_DE = MyBase.Columns("CHE_A_NOMBRE_DE")
            Me.columnCHE_CONCEPTO = MyBase.Columns("CHE_CONCEPTO")
            Me.columnCHE_VAL_ID = MyBase.Columns("CHE_VAL_ID")
            Me.columnCHE_DOCUMENTO = MyBase.Columns("CHE_DOCUMENTO")
            Me.columnCHE_REFERENCIA = MyBase.Columns("CHE_REFERENCIA")
            Me.columnCHE_FECHA_VENCIMIENTO = MyBase.Columns("CHE_FECHA_VENCIMIENTO")
            Me.columnCHE_FECHA_ORIGEN = MyBase.Columns("CHE_FECHA_ORIGEN")
            Me.columnCHE_PLAZA = MyBase.Columns("CHE_PLAZA")
            Me.columnCHE_SERIE = MyBase.Columns("CHE_SERIE")
            Me.columnCHE_FECHA_ENVIO = MyBase.Columns("CHE_FECHA_ENVIO")
            Me.columnCHE_FECHA_LIQUIDADO = MyBase.Columns("CHE_FECHA_LIQUIDADO")
            Me.columnCHE_COM_TDO_ID = MyBase.Columns("CHE_COM_TDO_ID")
            Me.columnCHE_TC = MyBase.Columns("CHE_TC")
            Me.columnCHE_FECHA_PAGO = MyBase.Columns("CHE_FECHA_PAGO")
            Me.columnCHE_NUMERO = MyBase.Columns("CHE_NUMERO")
            Me.columnCHE_OBSERVADO = MyBase.Columns("CHE_OBSERVADO")
            Me.columnCHE_MONTO_ORIGEN = MyBase.Columns("CHE_MONTO_ORIGEN")
            Me.columnCHE_CUENTA = MyBase.Columns("CHE_CUENTA")
            Me.columnCHE_CLIENTE = MyBase.Columns("CHE_CLIENTE")
            Me.columnCHE_USA_RESPALDO = MyBase.Columns("CHE_USA_RESPALDO")
            Me.columnCHE_FECMOD = MyBase.Columns("CHE_FECMOD")
            Me.columnCHE_USR_MODIF = MyBase.Columns("CHE_USR_MODIF")
            Me.columnCHE_COM_CODIGO = MyBase.Columns("CHE_COM_CODIGO")
            Me.columnCHE_MON_CODIGO = MyBase.Columns("CHE_MON_CODIGO")
            Me.columnCHE_FECHA_CONVERSION = MyBase.Columns("CHE_FECHA_CONVERSION")
            Me.columnCHE_USUARIO = MyBase.Columns("CHE_USUARIO")
            Me.columnCHE_FECHA_CREACION = MyBase.Columns("CHE_FECHA_CREACION")
            Me.columnCHE_BANCO_LIBERADOR = MyBase.Columns("CHE_BANCO_LIBERADOR")
            Me.columnCHE_BANCO_PAGADOR = MyBase.Columns("CHE_BANCO_PAGADOR")
            Me.columnCHE_CJE_ID = MyBase.Columns("CHE_CJE_ID")
            Me.columnCHE_ENTIDAD_FINANCIERA = MyBase.Columns("CHE_ENTIDAD_FINANCIERA")
            Me.columnCHE_TIPO_CUENTA = MyBase.Columns("CHE_TIPO_CUENTA")
            Me.columnCHE_ESTADO = MyBase.Columns("CHE_ESTADO")
            Me.columnCHE_NEGOCIABLE = MyBase.Columns("CHE_NEGOCIABLE")
            Me.columnCHE_NOTAS = MyBase.Columns("CHE_NOTAS")
            Me.columnCHE_MON_ID = MyBase.Columns("CHE_MON_ID")
            Me.columnCHE_CUENTA_ORIGEN = MyBase.Columns("CHE_CUENTA_ORIGEN")
            Me.columnChequeText1 = MyBase.Columns("ChequeText1")
            Me.columnChequeText2 = MyBase.Columns("ChequeText2")
            Me.columnChequeText3 = MyBase.Columns("ChequeText3")
            Me.columnChequeText4 = MyBase.Columns("ChequeText4")
            Me.columnChequeText5 = MyBase.Columns("ChequeText5")
            Me.columnChequeText6 = MyBase.Columns("ChequeText6")
            Me.columnChequeText7 = MyBase.Columns("ChequeText7")
            Me.columnChequeAmount1 = MyBase.Columns("ChequeAmount1")
            Me.columnChequeAmount2 = MyBase.Columns("ChequeAmount2")
            Me.columnChequeAmount3 = MyBase.Columns("ChequeAmount3")
            Me.columnChequeFlag1 = MyBase.Columns("ChequeFlag1")
            Me.columnChequeFlag2 = MyBase.Columns("ChequeFlag2")
            Me.columnChequeFlag3 = MyBase.Columns("ChequeFlag3")
            Me.columnChequeAmount4 = MyBase.Columns("ChequeAmount4")
            Me.columnChequeAmount5 = MyBase.Columns("ChequeAmount5")
            Me.columnChequeAmount6 = MyBase.Columns("ChequeAmount6")
            Me.columnChequeAmount7 = MyBase.Columns("ChequeAmount7")
            Me.columnChequeText8 = MyBase.Columns("ChequeText8")
            Me.columnChequeText9 = MyBase.Columns("ChequeText9")
            Me.columnChequeDate1 = MyBase.Columns("ChequeDate1")
            Me.columnChequeText10 = MyBase.Columns("ChequeText10")
            Me.columnChequeText11 = MyBase.Columns("ChequeText11")
            Me.columnChequeText12 = MyBase.Columns("ChequeText12")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCHE_ID = New Global.System.Data.DataColumn("CHE_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_ID)
            Me.columnCHE_FECHA = New Global.System.Data.DataColumn("CHE_FECHA", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA)
            Me.columnCHE_SUC_ID = New Global.System.Data.DataColumn("CHE_SUC_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_SUC_ID)
            Me.columnCHE_MONTO = New Global.System.Data.DataColumn("CHE_MONTO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_MONTO)
            Me.columnCHE_A_NOMBRE_DE = New Global.System.Data.DataColumn("CHE_A_NOMBRE_DE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_A_NOMBRE_DE)
            Me.columnCHE_CONCEPTO = New Global.System.Data.DataColumn("CHE_CONCEPTO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_CONCEPTO)
            Me.columnCHE_VAL_ID = New Global.System.Data.DataColumn("CHE_VAL_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_VAL_ID)
            Me.columnCHE_DOCUMENTO = New Global.System.Data.DataColumn("CHE_DOCUMENTO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_DOCUMENTO)
            Me.columnCHE_REFERENCIA = New Global.System.Data.DataColumn("CHE_REFERENCIA", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_REFERENCIA)
            Me.columnCHE_FECHA_VENCIMIENTO = New Global.System.Data.DataColumn("CHE_FECHA_VENCIMIENTO", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_VENCIMIENTO)
            Me.columnCHE_FECHA_ORIGEN = New Global.System.Data.DataColumn("CHE_FECHA_ORIGEN", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_ORIGEN)
            Me.columnCHE_PLAZA = New Global.System.Data.DataColumn("CHE_PLAZA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_PLAZA)
            Me.columnCHE_SERIE = New Global.System.Data.DataColumn("CHE_SERIE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_SERIE)
            Me.columnCHE_FECHA_ENVIO = New Global.System.Data.DataColumn("CHE_FECHA_ENVIO", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_ENVIO)
            Me.columnCHE_FECHA_LIQUIDADO = New Global.System.Data.DataColumn("CHE_FECHA_LIQUIDADO", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_LIQUIDADO)
            Me.columnCHE_COM_TDO_ID = New Global.System.Data.DataColumn("CHE_COM_TDO_ID", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_COM_TDO_ID)
            Me.columnCHE_TC = New Global.System.Data.DataColumn("CHE_TC", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_TC)
            Me.columnCHE_FECHA_PAGO = New Global.System.Data.DataColumn("CHE_FECHA_PAGO", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_PAGO)
            Me.columnCHE_NUMERO = New Global.System.Data.DataColumn("CHE_NUMERO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_NUMERO)
            Me.columnCHE_OBSERVADO = New Global.System.Data.DataColumn("CHE_OBSERVADO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_OBSERVADO)
            Me.columnCHE_MONTO_ORIGEN = New Global.System.Data.DataColumn("CHE_MONTO_ORIGEN", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_MONTO_ORIGEN)
            Me.columnCHE_CUENTA = New Global.System.Data.DataColumn("CHE_CUENTA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_CUENTA)
            Me.columnCHE_CLIENTE = New Global.System.Data.DataColumn("CHE_CLIENTE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_CLIENTE)
            Me.columnCHE_USA_RESPALDO = New Global.System.Data.DataColumn("CHE_USA_RESPALDO", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_USA_RESPALDO)
            Me.columnCHE_FECMOD = New Global.System.Data.DataColumn("CHE_FECMOD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECMOD)
            Me.columnCHE_USR_MODIF = New Global.System.Data.DataColumn("CHE_USR_MODIF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_USR_MODIF)
            Me.columnCHE_COM_CODIGO = New Global.System.Data.DataColumn("CHE_COM_CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_COM_CODIGO)
            Me.columnCHE_MON_CODIGO = New Global.System.Data.DataColumn("CHE_MON_CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_MON_CODIGO)
            Me.columnCHE_FECHA_CONVERSION = New Global.System.Data.DataColumn("CHE_FECHA_CONVERSION", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_CONVERSION)
            Me.columnCHE_USUARIO = New Global.System.Data.DataColumn("CHE_USUARIO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_USUARIO)
            Me.columnCHE_FECHA_CREACION = New Global.System.Data.DataColumn("CHE_FECHA_CREACION", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_FECHA_CREACION)
            Me.columnCHE_BANCO_LIBERADOR = New Global.System.Data.DataColumn("CHE_BANCO_LIBERADOR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_BANCO_LIBERADOR)
            Me.columnCHE_BANCO_PAGADOR = New Global.System.Data.DataColumn("CHE_BANCO_PAGADOR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_BANCO_PAGADOR)
            Me.columnCHE_CJE_ID = New Global.System.Data.DataColumn("CHE_CJE_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_CJE_ID)
            Me.columnCHE_ENTIDAD_FINANCIERA = New Global.System.Data.DataColumn("CHE_ENTIDAD_FINANCIERA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_ENTIDAD_FINANCIERA)
            Me.columnCHE_TIPO_CUENTA = New Global.System.Data.DataColumn("CHE_TIPO_CUENTA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_TIPO_CUENTA)
            Me.columnCHE_ESTADO = New Global.System.Data.DataColumn("CHE_ESTADO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_ESTADO)
            Me.columnCHE_NEGOCIABLE = New Global.System.Data.DataColumn("CHE_NEGOCIABLE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_NEGOCIABLE)
            Me.columnCHE_NOTAS = New Global.System.Data.DataColumn("CHE_NOTAS", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_NOTAS)
            Me.columnCHE_MON_ID = New Global.System.Data.DataColumn("CHE_MON_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_MON_ID)
            Me.columnCHE_CUENTA_ORIGEN = New Global.System.Data.DataColumn("CHE_CUENTA_ORIGEN", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHE_CUENTA_ORIGEN)
            Me.columnChequeText1 = New Global.System.Data.DataColumn("ChequeText1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText1)
            Me.columnChequeText2 = New Global.System.Data.DataColumn("ChequeText2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText2)
            Me.columnChequeText3 = New Global.System.Data.DataColumn("ChequeText3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText3)
            Me.columnChequeText4 = New Global.System.Data.DataColumn("ChequeText4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText4)
            Me.columnChequeText5 = New Global.System.Data.DataColumn("ChequeText5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText5)
            Me.columnChequeText6 = New Global.System.Data.DataColumn("ChequeText6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText6)
            Me.columnChequeText7 = New Global.System.Data.DataColumn("ChequeText7", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText7)
            Me.columnChequeAmount1 = New Global.System.Data.DataColumn("ChequeAmount1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount1)
            Me.columnChequeAmount2 = New Global.System.Data.DataColumn("ChequeAmount2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount2)
            Me.columnChequeAmount3 = New Global.System.Data.DataColumn("ChequeAmount3", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount3)
            Me.columnChequeFlag1 = New Global.System.Data.DataColumn("ChequeFlag1", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeFlag1)
            Me.columnChequeFlag2 = New Global.System.Data.DataColumn("ChequeFlag2", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeFlag2)
            Me.columnChequeFlag3 = New Global.System.Data.DataColumn("ChequeFlag3", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeFlag3)
            Me.columnChequeAmount4 = New Global.System.Data.DataColumn("ChequeAmount4", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount4)
            Me.columnChequeAmount5 = New Global.System.Data.DataColumn("ChequeAmount5", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount5)
            Me.columnChequeAmount6 = New Global.System.Data.DataColumn("ChequeAmount6", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount6)
            Me.columnChequeAmount7 = New Global.System.Data.DataColumn("ChequeAmount7", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeAmount7)
            Me.columnChequeText8 = New Global.System.Data.DataColumn("ChequeText8", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText8)
            Me.columnChequeText9 = New Global.System.Data.DataColumn("ChequeText9", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText9)
            Me.columnChequeDate1 = New Global.System.Data.DataColumn("ChequeDate1", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeDate1)
            Me.columnChequeText10 = New Global.System.Data.DataColumn("ChequeText10", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText10)
            Me.columnChequeText11 = New Global.System.Data.DataColumn("ChequeText11", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText11)
            Me.columnChequeText12 = New Global.System.Data.DataColumn("ChequeText12", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeText12)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChequeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChequeRow)
        End Function

    End Class
    
    Partial Public Class DocumentosDataTable
        
        Private columnORDEN As Global.System.Data.DataColumn
        
        Private columnCAJA As Global.System.Data.DataColumn
        
        Private columnBODREG As Global.System.Data.DataColumn
        
        Private columnSUCURSAL As Global.System.Data.DataColumn
        
        Private columnINSTITUCION As Global.System.Data.DataColumn
        
        Private columnDOC_CORREL As Global.System.Data.DataColumn
        
        Private columnPAQUETE As Global.System.Data.DataColumn
        
        Private columnDocumentDate1 As Global.System.Data.DataColumn
        
        Private columnDocumentText3 As Global.System.Data.DataColumn
        
        Private columnDocumentInt5 As Global.System.Data.DataColumn
        
        Private columnDocumentText4 As Global.System.Data.DataColumn
        
        Private columnDocumentText5 As Global.System.Data.DataColumn
        
        Private columnDocumentAmount1 As Global.System.Data.DataColumn
        
        Private columnDocumentAmount2 As Global.System.Data.DataColumn
        
        Private columnDocumentDate2 As Global.System.Data.DataColumn
        
        Private columnDocumentDate3 As Global.System.Data.DataColumn
        
        Private columnDocumentDate4 As Global.System.Data.DataColumn
        
        Private columnDocumentInt6 As Global.System.Data.DataColumn
        
        Private columnDocumentText6 As Global.System.Data.DataColumn
        
        Private columnDocumentText7 As Global.System.Data.DataColumn
        
        Private columnDocumentText8 As Global.System.Data.DataColumn
        
        Private columnDocumentText9 As Global.System.Data.DataColumn
        
        Private columnDocumentText10 As Global.System.Data.DataColumn
        
        Private columnDocumentText11 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ORDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CAJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BODREGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBODREG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SUCURSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUCURSAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property INSTITUCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSTITUCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOC_CORRELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CORREL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PAQUETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAQUETE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentInt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentInt5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentAmount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentAmount1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentAmount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentAmount2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentDate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentInt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentInt6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText11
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosRow2
            Get
                Return CType(Me.Rows(index),DocumentosRow2)
            End Get
        End Property

        Public Event DocumentosRowChanged As DocumentosRowChangeEvent3Handler
        
        Public Event DocumentosRowChanging As DocumentosRowChangeEvent3Handler
        
    End Class
    
    Public Delegate Sub DocumentosRowChangeEvent3Handler(ByVal sender As Object, ByVal e As DocumentosRowChangeEvent3)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DocumentosRowChangeEvent3
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentosRow2
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DocumentosRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DocumentosRow2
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
