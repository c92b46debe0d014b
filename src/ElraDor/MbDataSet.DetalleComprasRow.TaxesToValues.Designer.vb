Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DetalleComprasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Impuesto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impuesto2' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Impuesto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Impuesto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impuesto3' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Impuesto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Class1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class1' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Class1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Class2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class2' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Class2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConfirmadoPor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ConfirmadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfirmadoPor' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ConfirmadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidadoPor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ValidadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidadoPor' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ValidadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioCostoSimple() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioCostoSimpleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCostoSimple' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioCostoSimpleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioCostoTotalSimple() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioCostoTotalSimpleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCostoTotalSimple' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioCostoTotalSimpleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioCostoIVASimple() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioCostoIVASimpleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCostoIVASimple' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioCostoIVASimpleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioCostoDescuentoSimple() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioCostoDescuentoSimpleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCostoDescuentoSimple' in table 'DetalleCompras' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioCostoDescuentoSimpleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TasaIEPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TasaIEPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TasaIEPS' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TasaIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IEPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IEPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEPS' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetencionIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.RetencionIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetencionIVA' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.RetencionIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetencionISR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.RetencionISRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetencionISR' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.RetencionISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SQLQuery() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.SQLQueryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQLQuery' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.SQLQueryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDRef() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDRef' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDPromo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDPromoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDPromo' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PromedioSaldoPesos() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PromedioSaldoPesosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromedioSaldoPesos' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PromedioSaldoPesosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PromedioCosto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PromedioCostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromedioCosto' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PromedioCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDProductoParent() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDProductoParentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDProductoParent' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDProductoParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDObra() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDObraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDObra' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDObraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDProductoActivoFijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDProductoActivoFijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDProductoActivoFijo' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDProductoActivoFijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioLista() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioListaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioLista' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioListaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Promo_Precio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Promo_PrecioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promo_Precio' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Promo_PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Promo_Descuento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Promo_DescuentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promo_Descuento' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Promo_DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Promo_Comision() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Promo_ComisionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promo_Comision' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Promo_ComisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comision1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Comision1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision1' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Comision1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comision2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Comision2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision2' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Comision2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comision3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Comision3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision3' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Comision3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comision4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Comision4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision4' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Comision4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Comision5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Comision5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision5' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Comision5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Fecha1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha1' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Fecha1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Fecha2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha2' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Fecha2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Fecha3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha3' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Fecha3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaCompraOriginal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.FechaCompraOriginalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaCompraOriginal' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.FechaCompraOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDComision() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDComisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDComision' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDComisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SAT_CuentaPredial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.SAT_CuentaPredialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAT_CuentaPredial' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.SAT_CuentaPredialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Valor1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor1' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Valor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Valor2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor2' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Valor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Valor3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor3' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Valor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Valor4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor4' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Valor4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Valor5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.Valor5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor5' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.Valor5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalGasolinasAceite() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TotalGasolinasAceiteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalGasolinasAceite' in table 'DetalleCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TotalGasolinasAceiteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
