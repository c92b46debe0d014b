Namespace ElraDor
Partial Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SATObjetoImpuesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.SATObjetoImpuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para SATObjetoImpuesto en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.SATObjetoImpuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SATPesoBrutoKG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.SATPesoBrutoKGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para SATPesoBrutoKG en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.SATPesoBrutoKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SATPesoNetoKG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.SATPesoNetoKGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para SATPesoNetoKG en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.SATPesoNetoKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETPermSCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETPermSCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETPermSCT en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETPermSCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETNumPermisoSCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETNumPermisoSCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETNumPermisoSCT en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETNumPermisoSCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETConfigVehicular() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETConfigVehicularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETConfigVehicular en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETConfigVehicularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETAseguraRespCivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETAseguraRespCivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETAseguraRespCivil en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETAseguraRespCivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETPolizaRespCivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETPolizaRespCivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETPolizaRespCivil en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETPolizaRespCivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETAseguraCarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETAseguraCargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETAseguraCarga en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETAseguraCargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETPolizaCarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETPolizaCargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETPolizaCarga en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETPolizaCargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETPrimaSeguro() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETPrimaSeguroColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETPrimaSeguro en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETPrimaSeguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta2 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta3 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta4 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta5 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta6 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta7 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta8 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta9 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadPPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CantidadPPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CantidadPPrecioVenta10 en el DataRow. El valor por omisió"& _ 
                            "n es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CantidadPPrecioVenta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETRemolqueTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETRemolqueTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETRemolqueTipo en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETRemolqueTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETRemolquePlacas() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETRemolquePlacasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETRemolquePlacas en el DataRow. El valor por omisión es "& _ 
                            " 0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETRemolquePlacasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETRemolqueTipo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETRemolqueTipo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETRemolqueTipo2 en el DataRow. El valor por omisión es "& _ 
                            " 0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETRemolqueTipo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ETRemolquePlacas2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.ETRemolquePlacas2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para ETRemolquePlacas2 en el DataRow. El valor por omisión es "& _ 
                            " 0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.ETRemolquePlacas2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigosAlternos() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CodigosAlternosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CodigosAlternos en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CodigosAlternosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV1 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV2 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV3 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV4 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV5 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV6 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV7 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV8 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CosteoPV9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.CosteoPV9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para CosteoPV9 en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.CosteoPV9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PTasaIEPSCompras() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.PTasaIEPSComprasColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para PTasaIEPSCompras en el DataRow. El valor por omisión es "& _ 
                            " 0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.PTasaIEPSComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoControlLote() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductos.TipoControlLoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para TipoControlLote en el DataRow. El valor por omisión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.TipoControlLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta1 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta2 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta3 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta4 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta5 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta6 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta7 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta8 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta9 en el DataRow. El valor por omis"& _ 
                            "ión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Especial1PPrecioVenta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProductos.Especial1PPrecioVenta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se encuentra el Valor para Especial1PPrecioVenta10 en el DataRow. El valor por omi"& _ 
                            "sión es  0",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductos.Especial1PPrecioVenta10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
