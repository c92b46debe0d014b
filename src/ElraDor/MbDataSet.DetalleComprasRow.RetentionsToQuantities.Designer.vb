Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class DetalleComprasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NombreTipoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NombreTipoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""NombreTipoProd"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NombreTipoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SeleccionadoX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.SeleccionadoXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""SeleccionadoX"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.SeleccionadoXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property U_IDDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.U_IDDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""U_IDDocumento"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.U_IDDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TasaRetencionIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TasaRetencionIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""TasaRetencionIVA"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TasaRetencionIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TasaRetencionISR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TasaRetencionISRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""TasaRetencionISR"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TasaRetencionISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoFactorIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TipoFactorIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""TipoFactorIVA"" de la tabla ""DetalleCompras"" es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TipoFactorIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoFactorISR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.TipoFactorISRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""TipoFactorISR"" de la tabla ""DetalleCompras"" es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.TipoFactorISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FactorMonedero() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.FactorMonederoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""FactorMonedero"" de la tabla ""DetalleCompras"" es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.FactorMonederoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonederoDescuentoAdicional() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.MonederoDescuentoAdicionalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""MonederoDescuentoAdicional"" de la tabla ""DetalleCompras"""& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.MonederoDescuentoAdicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonederoDescuentoTiposProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.MonederoDescuentoTiposProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""MonederoDescuentoTiposProducto"" de la tabla ""DetalleCompr"& _ 
                            "as"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.MonederoDescuentoTiposProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonederoDescuentoIDProductos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.MonederoDescuentoIDProductosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""MonederoDescuentoIDProductos"" de la tabla ""DetalleCompras"& _ 
                            """ es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.MonederoDescuentoIDProductosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CreatedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CreatedBy"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreatedTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CreatedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CreatedTime"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CreatedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""IDCliente"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OfflineConcepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.OfflineConceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""OfflineConcepto"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.OfflineConceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OfflineMetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.OfflineMetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""OfflineMetodoPago"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.OfflineMetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OfflineFormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.OfflineFormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""OfflineFormaPago"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.OfflineFormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NoDeducible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NoDeducibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""NoDeducible"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NoDeducibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDGuia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDGuiaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""IDGuia"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDGuiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SATUUIDComercioExt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.SATUUIDComercioExtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""SATUUIDComercioExt"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.SATUUIDComercioExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqUnidadesPack() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqUnidadesPackColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqUnidadesPack"" de la tabla ""DetalleCompras"" es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqUnidadesPackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqPaquetes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqPaquetesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqPaquetes"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqPaquetesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqCostoPack() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqCostoPackColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqCostoPack"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqCostoPackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVentaSubTotalIEPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.ImporteVentaSubTotalIEPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""ImporteVentaSubTotalIEPS"" de la tabla ""DetalleCompras"" e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.ImporteVentaSubTotalIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDResurtido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDResurtidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""IDResurtido"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDResurtidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqNombrePack() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqNombrePackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqNombrePack"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqNombrePackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqPresentacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqPresentacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqPresentacion"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqPresentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqDescuentoPack() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqDescuentoPackColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqDescuentoPack"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqDescuentoPackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaqIDPaquete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PaqIDPaqueteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PaqIDPaquete"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PaqIDPaqueteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioUnitarioX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioUnitarioXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PrecioUnitarioX"" de la tabla ""DetalleCompras"" es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioUnitarioXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MargenUtilidad() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.MargenUtilidadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""MargenUtilidad"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.MargenUtilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadFactura() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadFacturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadFactura"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrecioFactura() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.PrecioFacturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""PrecioFactura"" de la tabla ""DetalleCompras"" es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.PrecioFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadRecibida() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadRecibidaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadRecibida"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadRecibidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadNoSolicitadada() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadNoSolicitadadaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadNoSolicitadada"" de la tabla ""DetalleCompras"" es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadNoSolicitadadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadSinFacturar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadSinFacturarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadSinFacturar"" de la tabla ""DetalleCompras"" es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadSinFacturarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadExedente() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadExedenteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadExedente"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadExedenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadCaducidadCorta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadCaducidadCortaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadCaducidadCorta"" de la tabla ""DetalleCompras"" es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadCaducidadCortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadCaducada() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadCaducadaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadCaducada"" de la tabla ""DetalleCompras"" es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadCaducadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadDañada() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadDañadaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadDañada"" de la tabla ""DetalleCompras"" es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadDañadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CantidadFaltante() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.CantidadFaltanteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""CantidadFaltante"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.CantidadFaltanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDGrupo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDGrupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""IDGrupo"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDGrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDSubasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.IDSubastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""IDSubasta"" de la tabla ""DetalleCompras"" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.IDSubastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NombreProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.NombreProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""NombreProducto"" de la tabla ""DetalleCompras"" es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.NombreProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DiferenciaPrecio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDetalleCompras.DiferenciaPrecioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna ""DiferenciaPrecio"" de la tabla ""DetalleCompras"" es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetalleCompras.DiferenciaPrecioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
