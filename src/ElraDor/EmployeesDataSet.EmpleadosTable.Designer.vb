Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RRHH_EMPLEADOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRRHH_EMPLEADOSRow( _
                    ByVal column1 As String,  _
                    ByVal column2 As String,  _
                    ByVal column3 As String,  _
                    ByVal column4 As String,  _
                    ByVal column5 As String,  _
                    ByVal column6 As String,  _
                    ByVal column7 As String,  _
                    ByVal column8 As String,  _
                    ByVal column9 As String,  _
                    ByVal column10 As String,  _
                    ByVal column11 As Date,  _
                    ByVal column12 As Date,  _
                    ByVal column13 As Boolean,  _
                    ByVal column14 As Date,  _
                    ByVal column15 As String,  _
                    ByVal column16 As String,  _
                    ByVal column17 As String,  _
                    ByVal column18 As String,  _
                    ByVal column19 As String,  _
                    ByVal column20 As String,  _
                    ByVal column21 As String,  _
                    ByVal column22 As Date,  _
                    ByVal column23 As String,  _
                    ByVal column24 As Integer,  _
                    ByVal column25 As Integer,  _
                    ByVal column26 As String,  _
                    ByVal column27 As String,  _
                    ByVal column28 As String,  _
                    ByVal column29 As String,  _
                    ByVal column30 As String,  _
                    ByVal column31 As String,  _
                    ByVal column32 As String,  _
                    ByVal column33 As String,  _
                    ByVal column34 As String,  _
                    ByVal column35 As String,  _
                    ByVal column36 As String,  _
                    ByVal column37 As String,  _
                    ByVal column38 As String,  _
                    ByVal column39 As String,  _
                    ByVal column40 As String,  _
                    ByVal column41 As String,  _
                    ByVal column42 As Double,  _
                    ByVal column43 As Double,  _
                    ByVal column44 As Double,  _
                    ByVal column45 As Double,  _
                    ByVal column46 As Double,  _
                    ByVal column47 As Double,  _
                    ByVal column48 As Double,  _
                    ByVal column49 As Double,  _
                    ByVal column50 As Double,  _
                    ByVal column51 As Double,  _
                    ByVal column52 As Boolean,  _
                    ByVal column53 As Boolean,  _
                    ByVal column54 As Boolean,  _
                    ByVal column55 As Boolean,  _
                    ByVal column56 As Boolean,  _
                    ByVal column57 As Boolean,  _
                    ByVal column58 As Boolean,  _
                    ByVal column59 As Boolean,  _
                    ByVal column60 As Boolean,  _
                    ByVal column61 As Boolean,  _
                    ByVal column62 As String,  _
                    ByVal column63 As String,  _
                    ByVal column64 As String,  _
                    ByVal column65 As Boolean,  _
                    ByVal column66 As Double,  _
                    ByVal column67 As Double,  _
                    ByVal column68 As String,  _
                    ByVal column69 As String,  _
                    ByVal column70 As String,  _
                    ByVal column71 As String,  _
                    ByVal column72 As String,  _
                    ByVal column73 As String,  _
                    ByVal column74 As String,  _
                    ByVal column75 As String,  _
                    ByVal column76 As Boolean,  _
                    ByVal column77 As String,  _
                    ByVal column78 As String,  _
                    ByVal column79 As String,  _
                    ByVal column80 As Boolean,  _
                    ByVal column81 As String,  _
                    ByVal column82 As String,  _
                    ByVal column83 As String,  _
                    ByVal column84 As Boolean,  _
                    ByVal column85 As String,  _
                    ByVal column86 As String,  _
                    ByVal column87 As String,  _
                    ByVal column88 As Boolean,  _
                    ByVal column89 As String,  _
                    ByVal column90 As String,  _
                    ByVal column91 As String,  _
                    ByVal column92 As Boolean,  _
                    ByVal column93 As String,  _
                    ByVal column94 As String,  _
                    ByVal column95 As String,  _
                    ByVal column96 As String,  _
                    ByVal column97 As Date,  _
                    ByVal column98 As Date,  _
                    ByVal column99 As String,  _
                    ByVal column100 As String,  _
                    ByVal column101 As String,  _
                    ByVal column102 As Date,  _
                    ByVal column103 As Date,  _
                    ByVal column104 As String,  _
                    ByVal column105 As String,  _
                    ByVal column106 As String,  _
                    ByVal column107 As Date,  _
                    ByVal column108 As Date,  _
                    ByVal column109 As String,  _
                    ByVal column110 As String,  _
                    ByVal column111 As String,  _
                    ByVal column112 As Date,  _
                    ByVal column113 As Date,  _
                    ByVal column114 As String,  _
                    ByVal column115 As String,  _
                    ByVal column116 As String,  _
                    ByVal column117 As String,  _
                    ByVal column118 As Date,  _
                    ByVal column119 As Date,  _
                    ByVal column120 As String,  _
                    ByVal column121 As String,  _
                    ByVal column122 As String,  _
                    ByVal column123 As String,  _
                    ByVal column124 As String,  _
                    ByVal column125 As String,  _
                    ByVal column126 As String,  _
                    ByVal column127 As String,  _
                    ByVal column128 As String,  _
                    ByVal column129 As String,  _
                    ByVal column130 As Double,  _
                    ByVal column131 As String,  _
                    ByVal column132 As String,  _
                    ByVal column133 As String,  _
                    ByVal column134 As String,  _
                    ByVal column135 As String,  _
                    ByVal column136 As String,  _
                    ByVal column137 As String,  _
                    ByVal column138 As String,  _
                    ByVal column139 As Double,  _
                    ByVal column140 As String,  _
                    ByVal column141 As String,  _
                    ByVal column142 As String,  _
                    ByVal column143 As String,  _
                    ByVal column144 As String,  _
                    ByVal column145 As String,  _
                    ByVal column146 As String,  _
                    ByVal column147 As String,  _
                    ByVal column148 As Double,  _
                    ByVal column149 As String,  _
                    ByVal column150 As String,  _
                    ByVal column151 As String,  _
                    ByVal column152 As String,  _
                    ByVal column153 As String,  _
                    ByVal column154 As String,  _
                    ByVal column155 As String,  _
                    ByVal column156 As String,  _
                    ByVal column157 As String,  _
                    ByVal column158 As String,  _
                    ByVal column159 As String,  _
                    ByVal column160 As String,  _
                    ByVal column161 As String,  _
                    ByVal column162 As String,  _
                    ByVal column163 As String,  _
                    ByVal column164 As String,  _
                    ByVal column165 As String,  _
                    ByVal column166 As String,  _
                    ByVal column167 As String,  _
                    ByVal column168 As Boolean,  _
                    ByVal column169 As String,  _
                    ByVal column170 As String,  _
                    ByVal column171 As String,  _
                    ByVal column172 As Boolean,  _
                    ByVal column173 As Double,  _
                    ByVal column174 As String,  _
                    ByVal column175 As Boolean,  _
                    ByVal column176 As Boolean,  _
                    ByVal column177 As Double,  _
                    ByVal column178 As Boolean,  _
                    ByVal column179 As Date,  _
                    ByVal column180 As Integer,  _
                    ByVal column181 As Integer,  _
                    ByVal column182 As Double,  _
                    ByVal column183 As Boolean,  _
                    ByVal column184 As Integer,  _
                    ByVal column185 As Boolean,  _
                    ByVal column186 As String,  _
                    ByVal column187 As Boolean,  _
                    ByVal column188 As String,  _
                    ByVal column189 As Boolean,  _
                    ByVal column190 As String,  _
                    ByVal column191 As Boolean,  _
                    ByVal column192 As String,  _
                    ByVal column193 As Boolean,  _
                    ByVal column194 As String,  _
                    ByVal column195 As Boolean,  _
                    ByVal column196 As String,  _
                    ByVal column197 As String,  _
                    ByVal column198 As String,  _
                    ByVal column199 As String,  _
                    ByVal column200 As String,  _
                    ByVal column201 As String,  _
                    ByVal column202 As String,  _
                    ByVal column203 As String,  _
                    ByVal column204 As String,  _
                    ByVal column205 As String,  _
                    ByVal column206 As String,  _
                    ByVal column207 As String,  _
                    ByVal column208 As String,  _
                    ByVal column209 As String,  _
                    ByVal column210 As String,  _
                    ByVal column211 As String,  _
                    ByVal column212 As String,  _
                    ByVal column213 As String,  _
                    ByVal column214 As String,  _
                    ByVal column215 As String,  _
                    ByVal column216 As String,  _
                    ByVal column217 As String,  _
                    ByVal column218 As Date,  _
                    ByVal column219 As String,  _
                    ByVal column220 As String,  _
                    ByVal column221 As String,  _
                    ByVal column222 As Date,  _
                    ByVal column223 As Date,  _
                    ByVal column224 As Date,  _
                    ByVal column225 As Date,  _
                    ByVal column226 As Date,  _
                    ByVal column227 As Date,  _
                    ByVal column228 As Date,  _
                    ByVal column229 As Date,  _
                    ByVal column230 As Date,  _
                    ByVal column231 As Date,  _
                    ByVal column232 As Double,  _
                    ByVal column233 As Double,  _
                    ByVal column234 As String,  _
                    ByVal column235 As String,  _
                    ByVal column236 As String,  _
                    ByVal column237 As Integer,  _
                    ByVal column238 As Integer,  _
                    ByVal column239 As String,  _
                    ByVal column240 As String,  _
                    ByVal column241 As Integer,  _
                    ByVal column242 As String,  _
                    ByVal column243 As String,  _
                    ByVal column244 As Double,  _
                    ByVal column245 As Double,  _
                    ByVal column246 As Double,  _
                    ByVal column247 As Double,  _
                    ByVal column248 As Double,  _
                    ByVal column249 As Double,  _
                    ByVal column250 As Double,  _
                    ByVal column251 As Double,  _
                    ByVal column252 As Double,  _
                    ByVal column253 As Double,  _
                    ByVal column254 As Double,  _
                    ByVal column255 As Integer) As EmployeeRow
            Dim newRow As EmployeeRow = CType(Me.NewRow,EmployeeRow)
            Dim columnValuesArray() As Object = New Object() {column1, column2, column3, column4, column5, column6, column7, column8, column9, column10, column11, column12, column13, column14, column15, column16, column17, column18, column19, column20, column21, column22, column23, column24, column25, column26, column27, column28, column29, column30, column31, column32, column33, column34, column35, column36, column37, column38, column39, column40, column41, column42, column43, column44, column45, column46, column47, column48, column49, column50, column51, column52, column53, column54, column55, column56, column57, column58, column59, column60, column61, column62, column63, column64, column65, column66, column67, column68, column69, column70, column71, column72, column73, column74, column75, column76, column77, column78, column79, column80, column81, column82, column83, column84, column85, column86, column87, column88, column89, column90, column91, column92, column93, column94, column95, column96, column97, column98, column99, column100, column101, column102, column103, column104, column105, column106, column107, column108, column109, column110, column111, column112, column113, column114, column115, column116, column117, column118, column119, column120, column121, column122, column123, column124, column125, column126, column127, column128, column129, column130, column131, column132, column133, column134, column135, column136, column137, column138, column139, column140, column141, column142, column143, column144, column145, column146, column147, column148, column149, column150, column151, column152, column153, column154, column155, column156, column157, column158, column159, column160, column161, column162, column163, column164, column165, column166, column167, column168, column169, column170, column171, column172, column173, column174, column175, column176, column177, column178, column179, column180, column181, column182, column183, column184, column185, column186, column187, column188, column189, column190, column191, column192, column193, column194, column195, column196, column197, column198, column199, column200, column201, column202, column203, column204, column205, column206, column207, column208, column209, column210, column211, column212, column213, column214, column215, column216, column217, column218, column219, column220, column221, column222, column223, column224, column225, column226, column227, column228, column229, column230, column231, column232, column233, column234, column235, column236, column237, column238, column239, column240, column241, column242, column243, column244, column245, column246, column247, column248, column249, column250, column251, column252, column253, column254, column255}
            newRow.ItemArray = columnValuesArray
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByKey(ByVal key As Integer) As EmployeeRow
            Dim rows As Global.System.Data.DataRowCollection = Me.Rows
            Dim keyValues() As Object = New Object() {key}
            Return CType(rows.Find(keyValues),EmployeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RRHH_EMPLEADOSDataTable = CType(MyBase.Clone,RRHH_EMPLEADOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_EMPLEADOSDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
