Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DocumentosDetalleRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentosDetalle As DocumentosDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TasaIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TasaIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TasaIVA"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TasaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalFactura() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TotalFacturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TotalFactura"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TotalFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EntregadoPor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.EntregadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"EntregadoPor"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.EntregadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArchivoDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.ArchivoDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"ArchivoDigital"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.ArchivoDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetencionIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.RetencionIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"RetencionIVA"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.RetencionIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetencionISR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.RetencionISRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"RetencionISR"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.RetencionISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.Impuesto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Impuesto1"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.Impuesto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.Impuesto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Impuesto2"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.Impuesto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCambio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TipoCambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TipoCambio"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.MonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Moneda"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoComprobante() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TipoComprobanteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TipoComprobante"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TipoComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalComprobante() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TotalComprobanteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TotalComprobante"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TotalComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalAntesRetenciones() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TotalAntesRetencionesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TotalAntesRetenciones"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TotalAntesRetencionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TotalIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TotalIVA"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TotalIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalRetencionISR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TotalRetencionISRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TotalRetencionISR"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TotalRetencionISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalRetencionIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TotalRetencionIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TotalRetencionIVA"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TotalRetencionIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClassIETU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.ClassIETUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"ClassIETU"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.ClassIETUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Original() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.OriginalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Original"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.OriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property XML() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.XMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"XML"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.XMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PDF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.PDFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"PDF"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.PDFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Validado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.ValidadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Validado"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.ValidadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteExentoIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.ImporteExentoIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"ImporteExentoIVA"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.ImporteExentoIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteCeroIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.ImporteCeroIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"ImporteCeroIVA"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.ImporteCeroIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduccionFinal1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.DeduccionFinal1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"DeduccionFinal1"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.DeduccionFinal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduccionFinal2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.DeduccionFinal2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"DeduccionFinal2"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.DeduccionFinal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduccionAntesImp1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.DeduccionAntesImp1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"DeduccionAntesImp1"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.DeduccionAntesImp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduccionAntesImp2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.DeduccionAntesImp2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"DeduccionAntesImp2"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.DeduccionAntesImp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.Impuesto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Impuesto3"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.Impuesto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Impuesto4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.Impuesto4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Impuesto4"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.Impuesto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TasaIEPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.TasaIEPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"TasaIEPS"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.TasaIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IEPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.IEPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"IEPS"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.IEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"UUID"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"RFC"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"MetodoPago"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"FormaPago"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SerieFolio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.SerieFolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"SerieFolio"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.SerieFolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Condiciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentosDetalle.CondicionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna "&Global.Microsoft.VisualBasic.ChrW(8216)&"Condiciones"&Global.Microsoft.VisualBasic.ChrW(8217)&" en la tabla "&Global.Microsoft.VisualBasic.ChrW(8216)&"DocumentosDetalle"&Global.Microsoft.VisualBasic.ChrW(8217)&" es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentosDetalle.CondicionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentosRow() As DocumentosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DocumentosDetalle_Documentos")),DocumentosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DocumentosDetalle_Documentos"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIDDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.IDDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIDDocumentoNull()
            Me(Me.tableDocumentosDetalle.IDDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFacturaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.FacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFacturaNull()
            Me(Me.tableDocumentosDetalle.FacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.FechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFechaNull()
            Me(Me.tableDocumentosDetalle.FechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableDocumentosDetalle.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDescuento1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.Descuento1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDescuento1Null()
            Me(Me.tableDocumentosDetalle.Descuento1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDescuento2Null() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.Descuento2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDescuento2Null()
            Me(Me.tableDocumentosDetalle.Descuento2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDescuento3Null() As Boolean
            Return Me.IsNull(Me.tableDocumentosDetalle.Descuento3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDescuento3Null()
            Me(Me.tableDocumentosDetalle.Descuento3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
