Namespace ElraDor
Partial Public Class Documentos
    Inherits Global.System.Data.DataSet
    
    Private tableDetalleCompras As DetalleComprasDataTable
    
    Private tableDocumentos As DocumentosDataTable
    
    Private tableDocumentosDetalle As DocumentosDetalleDataTable
    
    Private tableDocumentos_Dataware As Documentos_DatawareDataTable
    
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
    Public ReadOnly Property DetalleCompras() As DetalleComprasDataTable
        Get
            Return Me.tableDetalleCompras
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
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property DocumentosDetalle() As DocumentosDetalleDataTable
        Get
            Return Me.tableDocumentosDetalle
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Documentos_Dataware() As Documentos_DatawareDataTable
        Get
            Return Me.tableDocumentos_Dataware
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Documentos"
        Me.tableDetalleCompras = New DetalleComprasDataTable()
        MyBase.Tables.Add(Me.tableDetalleCompras)
        Me.tableDocumentos = New DocumentosDataTable()
        MyBase.Tables.Add(Me.tableDocumentos)
        Me.tableDocumentosDetalle = New DocumentosDetalleDataTable()
        MyBase.Tables.Add(Me.tableDocumentosDetalle)
        Me.tableDocumentos_Dataware = New Documentos_DatawareDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Dataware)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDetalleCompras = CType(MyBase.Tables("DetalleCompras"),DetalleComprasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDetalleCompras) Is Nothing)) Then
            Me.tableDetalleCompras.InitVars()
        End If
        Me.tableDocumentos = CType(MyBase.Tables("Documentos"),DocumentosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentos) Is Nothing)) Then
            Me.tableDocumentos.InitVars()
        End If
        Me.tableDocumentosDetalle = CType(MyBase.Tables("DocumentosDetalle"),DocumentosDetalleDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentosDetalle) Is Nothing)) Then
            Me.tableDocumentosDetalle.InitVars()
        End If
        Me.tableDocumentos_Dataware = CType(MyBase.Tables("Documentos_Dataware"),Documentos_DatawareDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentos_Dataware) Is Nothing)) Then
            Me.tableDocumentos_Dataware.InitVars()
        End If
    End Sub

    Partial Public Class DetalleComprasDataTable
        
        Private columnPurchaseInt1 As Global.System.Data.DataColumn
        
        Private columnPurchaseText1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PurchaseInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseInt1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PurchaseText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseText1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetalleComprasRow2
            Get
                Return CType(Me.Rows(index),DetalleComprasRow2)
            End Get
        End Property

    End Class
    
    Partial Public Class DocumentosDataTable
        
        Private columnDateValue1 As Global.System.Data.DataColumn
        
        Private columnTextValue1 As Global.System.Data.DataColumn
        
        Private columnIntValue1 As Global.System.Data.DataColumn
        
        Private columnTextValue2 As Global.System.Data.DataColumn
        
        Private columnTextValue3 As Global.System.Data.DataColumn
        
        Private columnDoubleValue1 As Global.System.Data.DataColumn
        
        Private columnDoubleValue2 As Global.System.Data.DataColumn
        
        Private columnDateValue2 As Global.System.Data.DataColumn
        
        Private columnDateValue3 As Global.System.Data.DataColumn
        
        Private columnDateValue4 As Global.System.Data.DataColumn
        
        Private columnTextValue4 As Global.System.Data.DataColumn
        
        Private columnTextValue5 As Global.System.Data.DataColumn
        
        Private columnIntValue2 As Global.System.Data.DataColumn
        
        Private columnTextValue6 As Global.System.Data.DataColumn
        
        Private columnTextValue7 As Global.System.Data.DataColumn
        
        Private columnTextValue8 As Global.System.Data.DataColumn
        
        Private columnTextValue9 As Global.System.Data.DataColumn
        
        Private columnTextValue10 As Global.System.Data.DataColumn
        
        Private columnTextValue11 As Global.System.Data.DataColumn
        
        Private columnTextValue12 As Global.System.Data.DataColumn
        
        Private columnIntValue3 As Global.System.Data.DataColumn
        
        Private columnDoubleValue3 As Global.System.Data.DataColumn
        
        Private columnDoubleValue4 As Global.System.Data.DataColumn
        
        Private columnDateValue5 As Global.System.Data.DataColumn
        
        Private columnDateValue6 As Global.System.Data.DataColumn
        
        Private columnFlagValue1 As Global.System.Data.DataColumn
        
        Private columnTextValue13 As Global.System.Data.DataColumn
        
        Private columnTextValue14 As Global.System.Data.DataColumn
        
        Private columnTextValue15 As Global.System.Data.DataColumn
        
        Private columnDateValue7 As Global.System.Data.DataColumn
        
        Private columnIntValue4 As Global.System.Data.DataColumn
        
        Private columnDateValue8 As Global.System.Data.DataColumn
        
        Private columnIntValue5 As Global.System.Data.DataColumn
        
        Private columnDateValue9 As Global.System.Data.DataColumn
        
        Private columnTextValue16 As Global.System.Data.DataColumn
        
        Private columnTextValue17 As Global.System.Data.DataColumn
        
        Private columnTextValue18 As Global.System.Data.DataColumn
        
        Private columnIntValue6 As Global.System.Data.DataColumn
        
        Private columnTextValue19 As Global.System.Data.DataColumn
        
        Private columnTextValue20 As Global.System.Data.DataColumn
        
        Private columnIntValue7 As Global.System.Data.DataColumn
        
        Private columnTextValue21 As Global.System.Data.DataColumn
        
        Private columnTextValue22 As Global.System.Data.DataColumn
        
        Private columnTextValue23 As Global.System.Data.DataColumn
        
        Private columnTextValue24 As Global.System.Data.DataColumn
        
        Private columnTextValue25 As Global.System.Data.DataColumn
        
        Private columnTextValue26 As Global.System.Data.DataColumn
        
        Private columnDateValue10 As Global.System.Data.DataColumn
        
        Private columnDocumentText1 As Global.System.Data.DataColumn
        
        Private columnDocumentFlag1 As Global.System.Data.DataColumn
        
        Private columnDocumentText2 As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property DateValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DoubleValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DoubleValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DoubleValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DoubleValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoubleValue4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlagValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagValue1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntValue7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntValue7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue23
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue24
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue25
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextValue26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextValue26
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateValue10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentFlag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentFlag1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentText2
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

        Public Event DocumentosRowChanged As DocumentosRowChangeEventHandler
        
        Public Event DocumentosRowChanging As DocumentosRowChangeEventHandler
        
        Public Event DocumentosRowDeleted As DocumentosRowChangeEventHandler
        
        Public Event DocumentosRowDeleting As DocumentosRowChangeEventHandler
        
    End Class
    
    Partial Public Class DocumentosDetalleDataTable
        
        Private columnDetailInt1 As Global.System.Data.DataColumn
        
        Private columnDetailInt2 As Global.System.Data.DataColumn
        
        Private columnDetailText1 As Global.System.Data.DataColumn
        
        Private columnDetailDate As Global.System.Data.DataColumn
        
        Private columnDetailNumber1 As Global.System.Data.DataColumn
        
        Private columnDetailNumber2 As Global.System.Data.DataColumn
        
        Private columnDetailNumber3 As Global.System.Data.DataColumn
        
        Private columnDetailNumber4 As Global.System.Data.DataColumn
        
        Private columnDetailNumber5 As Global.System.Data.DataColumn
        
        Private columnDetailNumber6 As Global.System.Data.DataColumn
        
        Private columnDetailNumber7 As Global.System.Data.DataColumn
        
        Private columnDetailText2 As Global.System.Data.DataColumn
        
        Private columnDetailText3 As Global.System.Data.DataColumn
        
        Private columnDetailNumber8 As Global.System.Data.DataColumn
        
        Private columnDetailNumber9 As Global.System.Data.DataColumn
        
        Private columnDetailNumber10 As Global.System.Data.DataColumn
        
        Private columnDetailNumber11 As Global.System.Data.DataColumn
        
        Private columnDetailNumber12 As Global.System.Data.DataColumn
        
        Private columnDetailText4 As Global.System.Data.DataColumn
        
        Private columnDetailInt3 As Global.System.Data.DataColumn
        
        Private columnDetailNumber13 As Global.System.Data.DataColumn
        
        Private columnDetailNumber14 As Global.System.Data.DataColumn
        
        Private columnDetailNumber15 As Global.System.Data.DataColumn
        
        Private columnDetailNumber16 As Global.System.Data.DataColumn
        
        Private columnDetailNumber17 As Global.System.Data.DataColumn
        
        Private columnDetailText5 As Global.System.Data.DataColumn
        
        Private columnDetailFlag1 As Global.System.Data.DataColumn
        
        Private columnDetailText6 As Global.System.Data.DataColumn
        
        Private columnDetailText7 As Global.System.Data.DataColumn
        
        Private columnDetailFlag2 As Global.System.Data.DataColumn
        
        Private columnDetailNumber18 As Global.System.Data.DataColumn
        
        Private columnDetailNumber19 As Global.System.Data.DataColumn
        
        Private columnDetailNumber20 As Global.System.Data.DataColumn
        
        Private columnDetailNumber21 As Global.System.Data.DataColumn
        
        Private columnDetailNumber22 As Global.System.Data.DataColumn
        
        Private columnDetailNumber23 As Global.System.Data.DataColumn
        
        Private columnDetailNumber24 As Global.System.Data.DataColumn
        
        Private columnDetailNumber25 As Global.System.Data.DataColumn
        
        Private columnDetailNumber26 As Global.System.Data.DataColumn
        
        Private columnDetailNumber27 As Global.System.Data.DataColumn
        
        Private columnDetailText8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailInt1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailInt2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailInt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailInt3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailFlag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailFlag1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailFlag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailFlag2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber23
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber24
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber25
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber26
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailNumber27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailNumber27
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetailText8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailText8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosDetalleRow2
            Get
                Return CType(Me.Rows(index),DocumentosDetalleRow2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocumentosDetalleRow(ByVal row As DocumentosDetalleRow2)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocumentosDetalleRow() As DocumentosDetalleRow2
            Return CType(Me.NewRow,DocumentosDetalleRow2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentosDetalleDataTable = CType(MyBase.Clone,DocumentosDetalleDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentosDetalleDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDocDetalle = MyBase.Columns("IDDocDetalle")
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnFecha = MyBase.Columns("Fecha")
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
            Me.columnTotalComprobante = MyBase.Columns("TotalComprobante")
            Me.columnTotalAntesRetenciones = MyBase.Columns("TotalAntesRetenciones")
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
            Me.columnTasaIEPS = MyBase.Columns("TasaIEPS")
            Me.columnIEPS = MyBase.Columns("IEPS")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnDetailInt1 = MyBase.Columns("DetailInt1")
            Me.columnDetailInt2 = MyBase.Columns("DetailInt2")
            Me.columnDetailText1 = MyBase.Columns("DetailText1")
            Me.columnDetailDate = MyBase.Columns("DetailDate")
            Me.columnDetailNumber1 = MyBase.Columns("DetailNumber1")
            Me.columnDetailNumber2 = MyBase.Columns("DetailNumber2")
            Me.columnDetailNumber3 = MyBase.Columns("DetailNumber3")
            Me.columnDetailNumber4 = MyBase.Columns("DetailNumber4")
            Me.columnDetailNumber5 = MyBase.Columns("DetailNumber5")
            Me.columnDetailNumber6 = MyBase.Columns("DetailNumber6")
            Me.columnDetailNumber7 = MyBase.Columns("DetailNumber7")
            Me.columnDetailText2 = MyBase.Columns("DetailText2")
            Me.columnDetailText3 = MyBase.Columns("DetailText3")
            Me.columnDetailNumber8 = MyBase.Columns("DetailNumber8")
            Me.columnDetailNumber9 = MyBase.Columns("DetailNumber9")
            Me.columnDetailNumber10 = MyBase.Columns("DetailNumber10")
            Me.columnDetailNumber11 = MyBase.Columns("DetailNumber11")
            Me.columnDetailNumber12 = MyBase.Columns("DetailNumber12")
            Me.columnDetailText4 = MyBase.Columns("DetailText4")
            Me.columnDetailInt3 = MyBase.Columns("DetailInt3")
            Me.columnDetailNumber13 = MyBase.Columns("DetailNumber13")
            Me.columnDetailNumber14 = MyBase.Columns("DetailNumber14")
            Me.columnDetailNumber15 = MyBase.Columns("DetailNumber15")
            Me.columnDetailNumber16 = MyBase.Columns("DetailNumber16")
            Me.columnDetailNumber17 = MyBase.Columns("DetailNumber17")
            Me.columnDetailText5 = MyBase.Columns("DetailText5")
            Me.columnDetailFlag1 = MyBase.Columns("DetailFlag1")
            Me.columnDetailText6 = MyBase.Columns("DetailText6")
            Me.columnDetailText7 = MyBase.Columns("DetailText7")
            Me.columnDetailFlag2 = MyBase.Columns("DetailFlag2")
            Me.columnDetailNumber18 = MyBase.Columns("DetailNumber18")
            Me.columnDetailNumber19 = MyBase.Columns("DetailNumber19")
            Me.columnDetailNumber20 = MyBase.Columns("DetailNumber20")
            Me.columnDetailNumber21 = MyBase.Columns("DetailNumber21")
            Me.columnDetailNumber22 = MyBase.Columns("DetailNumber22")
            Me.columnDetailNumber23 = MyBase.Columns("DetailNumber23")
            Me.columnDetailNumber24 = MyBase.Columns("DetailNumber24")
            Me.columnDetailNumber25 = MyBase.Columns("DetailNumber25")
            Me.columnDetailNumber26 = MyBase.Columns("DetailNumber26")
            Me.columnDetailNumber27 = MyBase.Columns("DetailNumber27")
            Me.columnDetailText8 = MyBase.Columns("DetailText8")
        End Sub

    End Class
    
    Partial Public Class Documentos_DatawareDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentos_Dataware"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocumentos_DatawareRow() As DatawareRow
            Return CType(Me.NewRow,DatawareRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatawareRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentos_Dataware As Documentos_DatawareDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentos_Dataware = CType(Me.Table,Documentos_DatawareDataTable)
        End Sub

    End Class
    
    Partial Public Class DocumentosRow2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._documentosTable = CType(Me.Table,DocumentosDataTable)
        End Sub

    End Class
    
    Public Delegate Sub DatawareRowChangeEventHandler(ByVal sender As Object, ByVal e As DatawareRowChangeEvent)
    
    Public Delegate Sub DetalleComprasRowChangeEventHandler(ByVal sender As Object, ByVal e As DetalleComprasRowChangeEvent)
    
    Public Delegate Sub DocumentosDetalleRowChangeEventHandler2(ByVal sender As Object, ByVal e As DocumentosDetalleRowChangeEvent)
    
    Public Delegate Sub DocumentosRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentosRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DatawareRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatawareRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DatawareRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DatawareRow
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
    Public Class DetalleComprasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DetalleComprasRow2
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DetalleComprasRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DetalleComprasRow2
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
    Public Class DocumentosDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentosDetalleRow2
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DocumentosDetalleRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DocumentosDetalleRow2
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
    Public Class DocumentosRowChangeEvent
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
