Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Catalogos1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Catalogos1Row)
        
        Private columnIDCatalogo1 As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnNombreCat As Global.System.Data.DataColumn
        
        Private columnCampo1 As Global.System.Data.DataColumn
        
        Private columnNCampo1 As Global.System.Data.DataColumn
        
        Private columnIDCat As Global.System.Data.DataColumn
        
        Private columnCampo2 As Global.System.Data.DataColumn
        
        Private columnNCampo2 As Global.System.Data.DataColumn
        
        Private columnNCampo3 As Global.System.Data.DataColumn
        
        Private columnNCampo4 As Global.System.Data.DataColumn
        
        Private columnCampo3 As Global.System.Data.DataColumn
        
        Private columnNombreProveedor As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnFecha3 As Global.System.Data.DataColumn
        
        Private columnFecha4 As Global.System.Data.DataColumn
        
        Private columnCampo4 As Global.System.Data.DataColumn
        
        Private columnCampo5 As Global.System.Data.DataColumn
        
        Private columnCampo6 As Global.System.Data.DataColumn
        
        Private columnCampo7 As Global.System.Data.DataColumn
        
        Private columnCampo8 As Global.System.Data.DataColumn
        
        Private columnCampo9 As Global.System.Data.DataColumn
        
        Private columnCampo10 As Global.System.Data.DataColumn
        
        Private columnNCampo5 As Global.System.Data.DataColumn
        
        Private columnNCampo6 As Global.System.Data.DataColumn
        
        Private columnNCampo7 As Global.System.Data.DataColumn
        
        Private columnNCampo8 As Global.System.Data.DataColumn
        
        Private columnNCampo9 As Global.System.Data.DataColumn
        
        Private columnNCampo10 As Global.System.Data.DataColumn
        
        Private columnNCampo11 As Global.System.Data.DataColumn
        
        Private columnNCampo12 As Global.System.Data.DataColumn
        
        Private columnNCampo13 As Global.System.Data.DataColumn
        
        Private columnCampo11 As Global.System.Data.DataColumn
        
        Private columnCampo12 As Global.System.Data.DataColumn
        
        Private columnCampo13 As Global.System.Data.DataColumn
        
        Private columnCampo14 As Global.System.Data.DataColumn
        
        Private columnCampo15 As Global.System.Data.DataColumn
        
        Private columnCampo16 As Global.System.Data.DataColumn
        
        Private columnCampo17 As Global.System.Data.DataColumn
        
        Private columnCampo18 As Global.System.Data.DataColumn
        
        Private columnCampo19 As Global.System.Data.DataColumn
        
        Private columnCampo20 As Global.System.Data.DataColumn
        
        Private columnPer1 As Global.System.Data.DataColumn
        
        Private columnPer2 As Global.System.Data.DataColumn
        
        Private columnPer3 As Global.System.Data.DataColumn
        
        Private columnPer4 As Global.System.Data.DataColumn
        
        Private columnPer5 As Global.System.Data.DataColumn
        
        Private columnPer6 As Global.System.Data.DataColumn
        
        Private columnPer7 As Global.System.Data.DataColumn
        
        Private columnPer8 As Global.System.Data.DataColumn
        
        Private columnPer9 As Global.System.Data.DataColumn
        
        Private columnPer10 As Global.System.Data.DataColumn
        
        Private columnPer11 As Global.System.Data.DataColumn
        
        Private columnPer12 As Global.System.Data.DataColumn
        
        Private columnPer13 As Global.System.Data.DataColumn
        
        Private columnSQLCode As Global.System.Data.DataColumn
        
        Private columnFecha5 As Global.System.Data.DataColumn
        
        Private columnFecha6 As Global.System.Data.DataColumn
        
        Private columnFecha7 As Global.System.Data.DataColumn
        
        Private columnFecha8 As Global.System.Data.DataColumn
        
        Private columnFecha9 As Global.System.Data.DataColumn
        
        Private columnFecha10 As Global.System.Data.DataColumn
        
        Private columnFecha11 As Global.System.Data.DataColumn
        
        Private columnNCampo14 As Global.System.Data.DataColumn
        
        Private columnNCampo15 As Global.System.Data.DataColumn
        
        Private columnNCampo16 As Global.System.Data.DataColumn
        
        Private columnNCampo17 As Global.System.Data.DataColumn
        
        Private columnNCampo18 As Global.System.Data.DataColumn
        
        Private columnNCampo19 As Global.System.Data.DataColumn
        
        Private columnNCampo20 As Global.System.Data.DataColumn
        
        Private columnCampo21 As Global.System.Data.DataColumn
        
        Private columnCampo22 As Global.System.Data.DataColumn
        
        Private columnCampo23 As Global.System.Data.DataColumn
        
        Private columnCampo24 As Global.System.Data.DataColumn
        
        Private columnCampo25 As Global.System.Data.DataColumn
        
        Private columnCampo26 As Global.System.Data.DataColumn
        
        Private columnCampo27 As Global.System.Data.DataColumn
        
        Private columnCampo28 As Global.System.Data.DataColumn
        
        Private columnCampo29 As Global.System.Data.DataColumn
        
        Private columnCampo30 As Global.System.Data.DataColumn
        
        Private columnBValor As Global.System.Data.DataColumn
        
        Private columnBValor1 As Global.System.Data.DataColumn
        
        Private columnBValor3 As Global.System.Data.DataColumn
        
        Private columnBValor2 As Global.System.Data.DataColumn
        
        Private columnBValor4 As Global.System.Data.DataColumn
        
        Private columnBValor5 As Global.System.Data.DataColumn
        
        Private columnBValor6 As Global.System.Data.DataColumn
        
        Private columnBValor7 As Global.System.Data.DataColumn
        
        Private columnBValor8 As Global.System.Data.DataColumn
        
        Private columnBValor9 As Global.System.Data.DataColumn
        
        Private columnBValor10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCatalogos1Row( _
                    ByVal IDCatalogo1 As String,  _
                    ByVal Tipo As Integer,  _
                    ByVal NombreCat As String,  _
                    ByVal Campo1 As String,  _
                    ByVal NCampo1 As Double,  _
                    ByVal IDCat As String,  _
                    ByVal Campo2 As String,  _
                    ByVal NCampo2 As Double,  _
                    ByVal NCampo3 As Double,  _
                    ByVal NCampo4 As Double,  _
                    ByVal Campo3 As String,  _
                    ByVal NombreProveedor As String,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal Fecha3 As Date,  _
                    ByVal Fecha4 As String,  _
                    ByVal Campo4 As String,  _
                    ByVal Campo5 As String,  _
                    ByVal Campo6 As String,  _
                    ByVal Campo7 As String,  _
                    ByVal Campo8 As String,  _
                    ByVal Campo9 As String,  _
                    ByVal Campo10 As String,  _
                    ByVal NCampo5 As Double,  _
                    ByVal NCampo6 As Double,  _
                    ByVal NCampo7 As Double,  _
                    ByVal NCampo8 As Double,  _
                    ByVal NCampo9 As Double,  _
                    ByVal NCampo10 As Double,  _
                    ByVal NCampo11 As Double,  _
                    ByVal NCampo12 As Double,  _
                    ByVal NCampo13 As Double,  _
                    ByVal Campo11 As String,  _
                    ByVal Campo12 As String,  _
                    ByVal Campo13 As String,  _
                    ByVal Campo14 As String,  _
                    ByVal Campo15 As String,  _
                    ByVal Campo16 As String,  _
                    ByVal Campo17 As String,  _
                    ByVal Campo18 As String,  _
                    ByVal Campo19 As String,  _
                    ByVal Campo20 As String,  _
                    ByVal Per1 As Double,  _
                    ByVal Per2 As Double,  _
                    ByVal Per3 As Double,  _
                    ByVal Per4 As Double,  _
                    ByVal Per5 As Double,  _
                    ByVal Per6 As Double,  _
                    ByVal Per7 As Double,  _
                    ByVal Per8 As Double,  _
                    ByVal Per9 As Double,  _
                    ByVal Per10 As Double,  _
                    ByVal Per11 As Double,  _
                    ByVal Per12 As Double,  _
                    ByVal Per13 As Double,  _
                    ByVal SQLCode As String,  _
                    ByVal Fecha5 As Date,  _
                    ByVal Fecha6 As Date,  _
                    ByVal Fecha7 As Date,  _
                    ByVal Fecha8 As Date,  _
                    ByVal Fecha9 As Date,  _
                    ByVal Fecha10 As Date,  _
                    ByVal Fecha11 As Date,  _
                    ByVal NCampo14 As Double,  _
                    ByVal NCampo15 As Double,  _
                    ByVal NCampo16 As Double,  _
                    ByVal NCampo17 As Double,  _
                    ByVal NCampo18 As Double,  _
                    ByVal NCampo19 As Double,  _
                    ByVal NCampo20 As Double,  _
                    ByVal Campo21 As String,  _
                    ByVal Campo22 As String,  _
                    ByVal Campo23 As String,  _
                    ByVal Campo24 As String,  _
                    ByVal Campo25 As String,  _
                    ByVal Campo26 As String,  _
                    ByVal Campo27 As String,  _
                    ByVal Campo28 As String,  _
                    ByVal Campo29 As String,  _
                    ByVal Campo30 As String,  _
                    ByVal BValor As Boolean,  _
                    ByVal BValor1 As Boolean,  _
                    ByVal BValor3 As Boolean,  _
                    ByVal BValor2 As Boolean,  _
                    ByVal BValor4 As Boolean,  _
                    ByVal BValor5 As Boolean,  _
                    ByVal BValor6 As Boolean,  _
                    ByVal BValor7 As Boolean,  _
                    ByVal BValor8 As Boolean,  _
                    ByVal BValor9 As Boolean,  _
                    ByVal BValor10 As Boolean) As Catalogos1Row
            Dim rowCatalogos1Row As Catalogos1Row = CType(Me.NewRow,Catalogos1Row)
            Dim columnValuesArray() As Object = New Object() {IDCatalogo1, Tipo, NombreCat, Campo1, NCampo1, IDCat, Campo2, NCampo2, NCampo3, NCampo4, Campo3, NombreProveedor, Fecha1, Fecha2, Fecha3, Fecha4, Campo4, Campo5, Campo6, Campo7, Campo8, Campo9, Campo10, NCampo5, NCampo6, NCampo7, NCampo8, NCampo9, NCampo10, NCampo11, NCampo12, NCampo13, Campo11, Campo12, Campo13, Campo14, Campo15, Campo16, Campo17, Campo18, Campo19, Campo20, Per1, Per2, Per3, Per4, Per5, Per6, Per7, Per8, Per9, Per10, Per11, Per12, Per13, SQLCode, Fecha5, Fecha6, Fecha7, Fecha8, Fecha9, Fecha10, Fecha11, NCampo14, NCampo15, NCampo16, NCampo17, NCampo18, NCampo19, NCampo20, Campo21, Campo22, Campo23, Campo24, Campo25, Campo26, Campo27, Campo28, Campo29, Campo30, BValor, BValor1, BValor3, BValor2, BValor4, BValor5, BValor6, BValor7, BValor8, BValor9, BValor10}
            rowCatalogos1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCatalogos1Row)
            Return rowCatalogos1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDCatalogo1(ByVal IDCatalogo1 As String) As Catalogos1Row
            Return CType(Me.Rows.Find(New Object() {IDCatalogo1}),Catalogos1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Catalogos1DataTable = CType(MyBase.Clone,Catalogos1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Catalogos1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCatalogo1 = MyBase.Columns("IDCatalogo1")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNombreCat = MyBase.Columns("NombreCat")
            Me.columnCampo1 = MyBase.Columns("Campo1")
            Me.columnNCampo1 = MyBase.Columns("NCampo1")
            Me.columnIDCat = MyBase.Columns("IDCat")
            Me.columnCampo2 = MyBase.Columns("Campo2")
            Me.columnNCampo2 = MyBase.Columns("NCampo2")
            Me.columnNCampo3 = MyBase.Columns("NCampo3")
            Me.columnNCampo4 = MyBase.Columns("NCampo4")
            Me.columnCampo3 = MyBase.Columns("Campo3")
            Me.columnNombreProveedor = MyBase.Columns("NombreProveedor")
            Me.columnFecha1 = MyBase.Columns("Fecha1")
            Me.columnFecha2 = MyBase.Columns("Fecha2")
            Me.columnFecha3 = MyBase.Columns("Fecha3")
            Me.columnFecha4 = MyBase.Columns("Fecha4")
            Me.columnCampo4 = MyBase.Columns("Campo4")
            Me.columnCampo5 = MyBase.Columns("Campo5")
            Me.columnCampo6 = MyBase.Columns("Campo6")
            Me.columnCampo7 = MyBase.Columns("Campo7")
            Me.columnCampo8 = MyBase.Columns("Campo8")
            Me.columnCampo9 = MyBase.Columns("Campo9")
            Me.columnCampo10 = MyBase.Columns("Campo10")
            Me.columnNCampo5 = MyBase.Columns("NCampo5")
            Me.columnNCampo6 = MyBase.Columns("NCampo6")
            Me.columnNCampo7 = MyBase.Columns("NCampo7")
            Me.columnNCampo8 = MyBase.Columns("NCampo8")
            Me.columnNCampo9 = MyBase.Columns("NCampo9")
            Me.columnNCampo10 = MyBase.Columns("NCampo10")
            Me.columnNCampo11 = MyBase.Columns("NCampo11")
            Me.columnNCampo12 = MyBase.Columns("NCampo12")
            Me.columnNCampo13 = MyBase.Columns("NCampo13")
            Me.columnCampo11 = MyBase.Columns("Campo11")
            Me.columnCampo12 = MyBase.Columns("Campo12")
            Me.columnCampo13 = MyBase.Columns("Campo13")
            Me.columnCampo14 = MyBase.Columns("Campo14")
            Me.columnCampo15 = MyBase.Columns("Campo15")
            Me.columnCampo16 = MyBase.Columns("Campo16")
            Me.columnCampo17 = MyBase.Columns("Campo17")
            Me.columnCampo18 = MyBase.Columns("Campo18")
            Me.columnCampo19 = MyBase.Columns("Campo19")
            Me.columnCampo20 = MyBase.Columns("Campo20")
            Me.columnPer1 = MyBase.Columns("Per1")
            Me.columnPer2 = MyBase.Columns("Per2")
            Me.columnPer3 = MyBase.Columns("Per3")
            Me.columnPer4 = MyBase.Columns("Per4")
            Me.columnPer5 = MyBase.Columns("Per5")
            Me.columnPer6 = MyBase.Columns("Per6")
            Me.columnPer7 = MyBase.Columns("Per7")
            Me.columnPer8 = MyBase.Columns("Per8")
            Me.columnPer9 = MyBase.Columns("Per9")
            Me.columnPer10 = MyBase.Columns("Per10")
            Me.columnPer11 = MyBase.Columns("Per11")
            Me.columnPer12 = MyBase.Columns("Per12")
            Me.columnPer13 = MyBase.Columns("Per13")
            Me.columnSQLCode = MyBase.Columns("SQLCode")
            Me.columnFecha5 = MyBase.Columns("Fecha5")
            Me.columnFecha6 = MyBase.Columns("Fecha6")
            Me.columnFecha7 = MyBase.Columns("Fecha7")
            Me.columnFecha8 = MyBase.Columns("Fecha8")
            Me.columnFecha9 = MyBase.Columns("Fecha9")
            Me.columnFecha10 = MyBase.Columns("Fecha10")
            Me.columnFecha11 = MyBase.Columns("Fecha11")
            Me.columnNCampo14 = MyBase.Columns("NCampo14")
            Me.columnNCampo15 = MyBase.Columns("NCampo15")
            Me.columnNCampo16 = MyBase.Columns("NCampo16")
            Me.columnNCampo17 = MyBase.Columns("NCampo17")
            Me.columnNCampo18 = MyBase.Columns("NCampo18")
            Me.columnNCampo19 = MyBase.Columns("NCampo19")
            Me.columnNCampo20 = MyBase.Columns("NCampo20")
            Me.columnCampo21 = MyBase.Columns("Campo21")
            Me.columnCampo22 = MyBase.Columns("Campo22")
            Me.columnCampo23 = MyBase.Columns("Campo23")
            Me.columnCampo24 = MyBase.Columns("Campo24")
            Me.columnCampo25 = MyBase.Columns("Campo25")
            Me.columnCampo26 = MyBase.Columns("Campo26")
            Me.columnCampo27 = MyBase.Columns("Campo27")
            Me.columnCampo28 = MyBase.Columns("Campo28")
            Me.columnCampo29 = MyBase.Columns("Campo29")
            Me.columnCampo30 = MyBase.Columns("Campo30")
            Me.columnBValor = MyBase.Columns("BValor")
            Me.columnBValor1 = MyBase.Columns("BValor1")
            Me.columnBValor3 = MyBase.Columns("BValor3")
            Me.columnBValor2 = MyBase.Columns("BValor2")
            Me.columnBValor4 = MyBase.Columns("BValor4")
            Me.columnBValor5 = MyBase.Columns("BValor5")
            Me.columnBValor6 = MyBase.Columns("BValor6")
            Me.columnBValor7 = MyBase.Columns("BValor7")
            Me.columnBValor8 = MyBase.Columns("BValor8")
            Me.columnBValor9 = MyBase.Columns("BValor9")
            Me.columnBValor10 = MyBase.Columns("BValor10")
        End Sub
        
    End Class
    
End Class
End Namespace
