' Wraps an invoice XML document in typed sections: root attributes, issuer and receiver nodes with
' rule, reference and code sub-elements, a concept list with per-concept transfer and withholding
' taxes, tax totals, and a payment complement with voucher amounts. Every wrapper works on one
' XmlDocument passed to it and builds its own XmlNamespaceManager over that document's NameTable,
' binding a prefix so its XPath paths resolve. Constructors look up their node and, unless
' EsModelo is set, append an empty element when it is absent. Sections that attach under the root
' therefore need the root wrapper to have run first. Path-based wrappers re-select their node on
' each property access, while concept, tax-item, detail and voucher-amount wrappers work on a node
' handed to them or created by them, and all attribute reads and writes go through ValorAtributo.
Imports System.IO
Imports System.Xml

Namespace Singletons
    Partial Public NotInheritable Class Invoice
        Inherits ReportXmlInfo

        ''' <summary>
        ''' Directory part used to build cfdiXML. It stays empty until the FileName setter runs with
        ''' a non-empty folio, which replaces it with a folder under the application's startup path.
        ''' </summary>
        Private DirectorioCFDi As String = ""
        ''' <summary>
        ''' Backing store for FileName. It is initialized from a resource string before the cfdiXML
        ''' initializer reads it through the FileName getter, because field initializers run in
        ''' declaration order.
        ''' </summary>
        Private ArchivoCFDi As String = SecondaryResource.GetString2(386197)
        ''' <summary>
        ''' Flag that starts False; the constructor sets it to False again whenever a caller
        ''' supplies a non-empty cfdiXMLDir.
        ''' </summary>
        Private IDCFDi As Boolean = False
        ''' <summary>
        ''' Field initializers run top to bottom, so this formats the resource pattern with
        ''' DirectorioCFDi still empty and FileName returning the ArchivoCFDi value set just above.
        ''' The path is rebuilt later by the FileName setter or replaced by the constructor's
        ''' cfdiXMLDir argument.
        ''' </summary>
        Friend cfdiXML As String = String.Format(SecondaryResource.GetString2(385355), DirectorioCFDi, FileName)
        ''' <summary>
        ''' Friend slots for the section wrappers declared in this class; the constructor shown
        ''' assigns none of them, so they remain Nothing until other members of the class set them.
        ''' </summary>
        Friend _headerSection As InvoiceHeader
        Friend _issuerSection As InvoiceIssuer
        Friend _receiverSection As InvoiceReceiver
        Friend _conceptsSection As ConceptList
        Friend _totalsSection As InvoiceTotals
        Friend _paymentSection As Payment
        ''' <summary>
        ''' Captured from Now during field initialization, which runs before the constructor body,
        ''' so it records when the instance was built rather than when a document was loaded.
        ''' </summary>
        Friend _createdAt As DateTime = Now
        ''' <summary>
        ''' Gates the FileName setter: while folio is empty, assigning FileName changes only the
        ''' stored name and leaves DirectorioCFDi and cfdiXML as they were.
        ''' </summary>
        Friend folio As String = ""

        ''' <summary>
        ''' When CargarXML is True the load step runs first; afterwards Documento receives a new
        ''' empty XmlDocument and CrearNamespaceManager is called, in that order.
        ''' </summary>
        Public Sub New(Optional CargarXML As Boolean = False, Optional cfdiXMLDir As String = "")
            If CargarXML Then
                cargaCFDi()
            End If
            ' Documento is inherited from ReportXmlInfo; assigning a fresh XmlDocument here means
            ' the instance starts with no root element.
            Documento = New XmlDocument()
            CrearNamespaceManager()
            ' A non-empty cfdiXMLDir overrides the path computed by the field initializer; an
            ' empty string keeps that default path.
            If Not (cfdiXMLDir = "") Then
                cfdiXML = cfdiXMLDir
                IDCFDi = False
            End If
        End Sub

        ''' <summary>
        ''' The getter returns the stored name only. The setter stores the name first, so the
        ''' FileName read inside the later String.Format already returns the new value.
        ''' </summary>
        Public Property FileName As String
            Get
                Return ArchivoCFDi
            End Get
            Set(value As String)
                ArchivoCFDi = value
                ' Directory and full path are recomputed only when folio is non-empty. For
                ' example, with folio empty, setting FileName to a new name leaves cfdiXML still
                ' pointing at the name built earlier.
                If Not (folio = "") Then
                    ' The folder is derived from Application.StartupPath through a resource
                    ' pattern, so it moves with the executable's location.
                    DirectorioCFDi = String.Format(SecondaryResource.GetString2(385799), Application.StartupPath)
                    ' Directory.CreateDirectory also creates any intermediate folders; the Exists
                    ' check skips the call when the folder is already present.
                    If Not Directory.Exists(DirectorioCFDi) Then
                        Directory.CreateDirectory(DirectorioCFDi)
                    End If
                    ' Uses the same resource pattern as the cfdiXML field initializer, now with
                    ' the startup-path directory in place of the empty one.
                    cfdiXML = String.Format(SecondaryResource.GetString2(385355), DirectorioCFDi, FileName)
                End If
            End Set
        End Property

        Public Property NamespaceManager As XmlNamespaceManager

#Region "XML"
        ''' <summary>
        ''' Reads and writes the root element's attributes. Each property selects the root through
        ''' _rutaComprobante on every call, so values follow the live document and NodoPadre ends up
        ''' pointing at the root.
        ''' </summary>
        Public NotInheritable Class InvoiceHeader
            Inherits ReportXmlInfo

            ''' <summary>
            ''' Holds the declaration created when a new root is built; it is not consulted
            ''' afterwards by the properties.
            ''' </summary>
            Private _declaracion As XmlDeclaration
            Private _nsm As XmlNamespaceManager
            ''' <summary>
            ''' XPath of the root element, taken from the same resource used by the issuer,
            ''' receiver, concept, totals, payment and address wrappers.
            ''' </summary>
            Private _rutaComprobante As String
            ''' <summary>
            ''' Copies kept by some setters; the getters never read these copies and always go back
            ''' to the attribute in the document.
            ''' </summary>
            Private _subtotal As String
            ''' <summary>
            ''' Written by the Discount, Total and PaymentMethod setters, so it holds the text from
            ''' whichever of those ran last.
            ''' </summary>
            Private _valor As String
            Private _formaPago As String
            Private _condiciones As String
            Private _sello As String
            Private _certificado As String

            ''' <summary>
            ''' EsModelo True skips creation entirely, so a document without a root stays without
            ''' one and later getters pass Nothing to ValorAtributo.
            ''' </summary>
            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                Documento = xml
                ' The manager is built over the document's own NameTable so the prefix bound next
                ' resolves in every SelectSingleNode call made with _nsm.
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Creation happens only when the root is absent and EsModelo is False; a document
                ' that already has a root is left as it is, declaration included.
                If Documento.SelectSingleNode(_rutaComprobante, _nsm) Is Nothing AndAlso Not EsModelo Then
                    ' XmlDocument.CreateXmlDeclaration takes version, encoding and standalone in
                    ' that order; here the first two come from resources and the third from a
                    ' shared value.
                    _declaracion = Documento.CreateXmlDeclaration(SecondaryResource.GetString2(230782), SecondaryResource.GetString2(3403825), SharedHolder2183.SharedText218)
                    ' On an empty document DocumentElement is Nothing, and InsertBefore with a
                    ' Nothing reference appends, so the declaration becomes the first child before
                    ' the root is added below.
                    Documento.InsertBefore(_declaracion, Documento.DocumentElement)
                    ' The root is created with a resource prefix and local name in CfdiNamespace
                    ' and kept in NodoPadre until the document is appended to.
                    NodoPadre = Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1512038), CfdiNamespace)
                    Documento.AppendChild(NodoPadre)
                    ' CreateAttribute with prefix, local name and namespace URI puts the
                    ' schema-location attribute in its own namespace; its value comes from
                    ' SchemaLocation.
                    Dim esquema As XmlAttribute = Documento.CreateAttribute(SecondaryResource.GetString2(4623505), SecondaryResource.GetString2(4623512), SecondaryResource.GetString2(4622709))
                    esquema.Value = SchemaLocation
                    Documento.DocumentElement.Attributes.Append(esquema)
                End If
            End Sub

#Region "Atributos Comprobante"
            ''' <summary>
            ''' Series follows the pattern used by most header properties: the getter re-selects the
            ''' root and returns what ValorAtributo yields for the attribute name plus a flag from a
            ''' resource constant; the setter uses the overload that takes the new value.
            ''' </summary>
            Public Property Series As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(248910)
                    ' NodoPadre is inherited shared state; every property here overwrites it, so
                    ' after any access it refers to the root, or to Nothing when the root is
                    ' absent.
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865308) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Empty input is ignored, so this setter cannot clear Series; the existing
                    ' attribute stays as it was.
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(248910)
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Same pattern as Series with its own attribute name and constant; it does not read or
            ''' change the outer folio field that gates FileName.
            ''' </summary>
            Public Property Folio As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(270951)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865316) <> 0, "", "")
                End Get
                Set(value As String)
                    ' A blank folio never reaches the document; the previous attribute value is
                    ' kept.
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(270951)
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Currency is mandatory on write: the setter validates before selecting any node, so a
            ''' failed assignment leaves the document unchanged.
            ''' </summary>
            Public Property Currency As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4622922)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865324) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4622922)
                    If value = "" Then
                        ' The message is a resource pattern formatted with the attribute name, and
                        ' the exception is a plain Exception rather than the MessageBoxException
                        ' used by Place and Condition.
                        Throw New Exception(String.Format(SecondaryResource.GetString2(4622953), atributo))
                    End If
                    ' The root is looked up only after validation passes.
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Place reads like the other text properties but rejects empty input on write.
            ''' </summary>
            Public Property Place As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623042)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865332) <> 0, "", "")
                End Get
                Set(value As String)
                    If value = "" Then
                        ' Raises MessageBoxException with an icon cast from a resource constant;
                        ' callers that catch only plain Exception types still receive it because
                        ' the type derives from whatever MessageBoxException inherits, so handlers
                        ' must be chosen with that type in mind.
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623077), CType(PrimaryResource.GetConstant(1865340), MessageBoxIcon))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(4623042)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Subtotal is stored as text in the attribute; the getter converts it back to Double
            ''' and the setter converts with CStr.
            ''' </summary>
            Public Property Subtotal As Double
                Get
                    Dim resultado As Double
                    Dim atributo As String = SecondaryResource.GetString2(68978)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Dim texto As String = ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865344) <> 0, "", "")
                    ' An absent or empty attribute yields the resource default number instead of
                    ' reaching CDbl; text that is present but not numeric still makes CDbl throw
                    ' InvalidCastException.
                    If texto = "" Then
                        resultado = PrimaryResource.GetNumber(1865352)
                    Else
                        ' CDbl here and CStr in the setter both use the current culture, so the
                        ' round trip holds only while the culture stays the same between write and
                        ' read.
                        resultado = CDbl(texto)
                    End If
                    Return resultado
                End Get
                Set(value As Double)
                    ' _subtotal keeps exactly the string that is written to the attribute on the
                    ' next lines.
                    _subtotal = CStr(value)
                    Dim atributo As String = SecondaryResource.GetString2(68978)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Discount mirrors Subtotal with its own attribute name, flag constant and default
            ''' number.
            ''' </summary>
            Public Property Discount As Double
                Get
                    Dim resultado As Double
                    Dim atributo As String = SecondaryResource.GetString2(68363)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Dim texto As String = ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865360) <> 0, "", "")
                    If texto = "" Then
                        resultado = PrimaryResource.GetNumber(1865368)
                    Else
                        resultado = CDbl(texto)
                    End If
                    Return resultado
                End Get
                Set(value As Double)
                    ' _valor is shared with Total and PaymentMethod; after this line it holds the
                    ' discount text until one of those setters runs.
                    _valor = CStr(value)
                    Dim atributo As String = SecondaryResource.GetString2(68363)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Total mirrors Subtotal: an attribute holding the current-culture text of 1160
            ''' returns 1160, and an empty attribute returns the resource default number.
            ''' </summary>
            Public Property Total As Double
                Get
                    Dim resultado As Double
                    Dim atributo As String = SecondaryResource.GetString2(174701)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Dim texto As String = ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865376) <> 0, "", "")
                    If texto = "" Then
                        resultado = PrimaryResource.GetNumber(1865384)
                    Else
                        resultado = CDbl(texto)
                    End If
                    Return resultado
                End Get
                Set(value As Double)
                    ' Overwrites _valor, replacing any discount or payment-method text stored
                    ' there.
                    _valor = CStr(value)
                    Dim atributo As String = SecondaryResource.GetString2(174701)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Writes unconditionally, so an empty string is passed through to ValorAtributo rather
            ''' than skipped.
            ''' </summary>
            Public Property PaymentMethod As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623156)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865392) <> 0, "", "")
                End Get
                Set(value As String)
                    _valor = value
                    Dim atributo As String = SecondaryResource.GetString2(4623156)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' _formaPago keeps the last assigned value, but reads still come from the attribute,
            ''' so the two can differ if the document is changed by other code.
            ''' </summary>
            Public Property PaymentForm As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(834572)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865396) <> 0, "", "")
                End Get
                Set(value As String)
                    _formaPago = value
                    Dim atributo As String = SecondaryResource.GetString2(834572)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Like PaymentForm, the setter records the value in a private copy and writes it with
            ''' no emptiness check.
            ''' </summary>
            Public Property PaymentTerms As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(3308298)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865400) <> 0, "", "")
                End Get
                Set(value As String)
                    _condiciones = value
                    Dim atributo As String = SecondaryResource.GetString2(3308298)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Condition is required on write and raises a MessageBoxException for empty input
            ''' before the root is looked up.
            ''' </summary>
            Public Property Condition As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(700044)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865404) <> 0, "", "")
                End Get
                Set(value As String)
                    If value = "" Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623187), CType(PrimaryResource.GetConstant(1865412), MessageBoxIcon))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(700044)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Blank input is ignored, leaving any existing value in place.
            ''' </summary>
            Public Property VoucherType As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(233993)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865416) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(233993)
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Kept as text and never converted, so the caller controls its formatting; empty input
            ''' is ignored.
            ''' </summary>
            Public Property CurrencyRate As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623256)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865424) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4623256)
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Note and Usage below share the skip-on-empty setter pattern used by Series.
            ''' </summary>
            Public Property Note As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(69340)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865432) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(69340)
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property Usage As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(69388)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865440) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(69388)
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' IssueDate converts between the attribute text and DateTime through resource-defined
            ''' substitutions and formats rather than culture defaults.
            ''' </summary>
            Public Property IssueDate As DateTime
                Get
                    Dim atributo As String = SecondaryResource.GetString2(78385)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ' One resource substring in the raw text is replaced by another first, then
                    ' AppSettings.ConvertirFecha receives the result, two flags from resource
                    ' constants and a format string; the setter writes with a separate format
                    ' resource.
                    Return AppSettings.ConvertirFecha(ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865448) <> 0, "", "").Replace(SecondaryResource.GetString2(386338), SecondaryResource.GetString2(59914)), PrimaryResource.GetConstant(1865452) <> 0, PrimaryResource.GetConstant(1865456) <> 0, SecondaryResource.GetString2(386341))
                End Get
                Set(value As DateTime)
                    Dim atributo As String = SecondaryResource.GetString2(78385)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ' DateTime.ToString with a resource format string produces the stored text;
                    ' the same format resource is used by Payment.PaymentDate and
                    ' Address.IssueTime.
                    ValorAtributo(NodoPadre, atributo, value.ToString(SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property

            ''' <summary>
            ''' The getter reads the attribute; the setter records the value in _sello and writes it
            ''' with no emptiness check.
            ''' </summary>
            Public Property Seal As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(49364)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865460) <> 0, "", "")
                End Get
                Set(value As String)
                    _sello = value
                    Dim atributo As String = SecondaryResource.GetString2(49364)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Same shape as Seal, with _certificado as the private copy.
            ''' </summary>
            Public Property Certificate As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(512197)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865464) <> 0, "", "")
                End Get
                Set(value As String)
                    _certificado = value
                    Dim atributo As String = SecondaryResource.GetString2(512197)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Stamp, CertificateNumber, Version and Origin all write unconditionally, so an empty
            ''' string reaches ValorAtributo.
            ''' </summary>
            Public Property Stamp As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623330)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865468) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4623330)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property CertificateNumber As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623351)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865472) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4623351)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property Version As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623382)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865476) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4623382)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Uses CDate and CStr instead of the resource formats used by IssueDate, so the stored
            ''' text follows the current culture's default date form, and CDate throws
            ''' InvalidCastException on empty or unparseable text.
            ''' </summary>
            Public Property CreationDate As DateTime
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623423)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return CDate(ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865480) <> 0, "", ""))
                End Get
                Set(value As DateTime)
                    Dim atributo As String = SecondaryResource.GetString2(4623423)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            Public Property Origin As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623464)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865484) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4623464)
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
#End Region
        End Class

#Region "Nodo Emisor"
        ''' <summary>
        ''' Issuer section: ensures the issuer element exists under the root, then attaches rule,
        ''' reference and code sub-elements beneath it.
        ''' </summary>
        Public NotInheritable Class InvoiceIssuer
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaEmisor As String
            ''' <summary>
            ''' Sub-wrappers built in the constructor; each receives the issuer path as its parent
            ''' path and owns one child element under it.
            ''' </summary>
            Friend Regla As FieldRule
            Friend Referencia As ReferenceField
            Friend Codigo As CodeField

            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                _rutaEmisor = SecondaryResource.GetString2(4623541)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The issuer element is appended under the root only when absent and EsModelo is
                ' False; the root must already exist, because a Nothing result from
                ' SelectSingleNode makes AppendChild throw NullReferenceException.
                If Documento.SelectSingleNode(_rutaEmisor, _nsm) Is Nothing Then
                    If Not EsModelo Then
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1517345), CfdiNamespace))
                    End If
                End If
                ' The sub-wrappers take their EsModelo argument from resource constants rather
                ' than from this constructor's EsModelo; any of them that appends needs the issuer
                ' element to be present when it runs.
                Regla = New FieldRule(Documento, SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(4623596), PrimaryResource.GetConstant(1865496) <> 0)
                Referencia = New ReferenceField(Documento, SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(4623627), PrimaryResource.GetConstant(1865500) <> 0)
                Codigo = New CodeField(Documento, SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(3303274), PrimaryResource.GetConstant(1865504) <> 0)
                ' Mode is set after construction because the FieldRule constructor has no mode
                ' parameter; it decides how RuleValue, RuleTag and RuleNote treat empty input.
                Regla.Mode = CType(PrimaryResource.GetConstant(1865508), FieldRule.RuleMode)
            End Sub

            ''' <summary>
            ''' Both issuer properties write unconditionally, so empty input is passed on to
            ''' ValorAtributo.
            ''' </summary>
            Public Property IssuerName As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(63210)
                    ' The issuer path is re-selected on each access, so these properties keep
                    ' working after the document is modified elsewhere in the tree.
                    NodoPadre = Documento.SelectSingleNode(_rutaEmisor, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865488) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(63210)
                    NodoPadre = Documento.SelectSingleNode(_rutaEmisor, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property IssuerTaxId As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386772)
                    NodoPadre = Documento.SelectSingleNode(_rutaEmisor, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865492) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(386772)
                    NodoPadre = Documento.SelectSingleNode(_rutaEmisor, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class
#End Region

#Region "Nodo Receptor"
        ''' <summary>
        ''' Receiver section: same creation pattern as the issuer, with one FieldRule child whose
        ''' Mode is also set from a resource constant.
        ''' </summary>
        Public NotInheritable Class InvoiceReceiver
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaReceptor As String
            Friend Regla As FieldRule

            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                _rutaReceptor = SecondaryResource.GetString2(4623717)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                If Documento.SelectSingleNode(_rutaReceptor, _nsm) Is Nothing Then
                    If Not EsModelo Then
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1517674), CfdiNamespace))
                    End If
                End If
                ' The rule's parent path is the receiver path resource, so the receiver element
                ' must exist when the rule appends its child.
                Regla = New FieldRule(Documento, SecondaryResource.GetString2(4623717), SecondaryResource.GetString2(731845), PrimaryResource.GetConstant(1865532) <> 0)
                Regla.Mode = CType(PrimaryResource.GetConstant(1865536), FieldRule.RuleMode)
            End Sub

            Public Property ReceiverName As String
                Get
                    ' Uses the same attribute-name resource as IssuerName; only the selected path
                    ' keeps the two apart.
                    Dim atributo As String = SecondaryResource.GetString2(63210)
                    NodoPadre = Documento.SelectSingleNode(_rutaReceptor, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865512) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Empty names are ignored here, whereas the receiver tax id below is required.
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(63210)
                        NodoPadre = Documento.SelectSingleNode(_rutaReceptor, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property ReceiverTaxId As String
                Get
                    ' Shares the attribute-name resource with IssuerTaxId; the receiver path
                    ' selects a different element.
                    Dim atributo As String = SecondaryResource.GetString2(386772)
                    NodoPadre = Documento.SelectSingleNode(_rutaReceptor, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865520) <> 0, "", "")
                End Get
                Set(value As String)
                    ' An empty tax id raises MessageBoxException before any node is selected.
                    If value = "" Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623648), CType(PrimaryResource.GetConstant(1865528), MessageBoxIcon))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(386772)
                    NodoPadre = Documento.SelectSingleNode(_rutaReceptor, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class
#End Region

        ''' <summary>
        ''' Wraps one child element named by elemento under a parent path; every property addresses
        ''' that child through _ruta.
        ''' </summary>
        Public NotInheritable Class FieldRule
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            ''' <summary>
            ''' The initial mode comes from a resource constant; owners such as InvoiceIssuer and
            ''' InvoiceReceiver overwrite it after construction.
            ''' </summary>
            Public Mode As RuleMode = CType(PrimaryResource.GetConstant(1865648), RuleMode)
            Private _ruta As String = ""

            ''' <summary>
            ''' _ruta becomes the parent path, a separator resource and elemento joined in that
            ''' order; the parent path itself is kept in rutaPadre for the creation step.
            ''' </summary>
            Public Sub New(xml As XmlDocument, rutaPadre As String, elemento As String, Optional EsModelo As Boolean = False)
                Documento = xml
                _ruta = rutaPadre
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _ruta &= SecondaryResource.GetString2(4624138) & elemento
                ' The child is appended only when the joined path finds nothing and EsModelo is
                ' False; the parent is re-selected from rutaPadre and must exist at that point or
                ' AppendChild throws.
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing AndAlso Not EsModelo Then
                    NodoPadre = Documento.SelectSingleNode(rutaPadre, _nsm)
                    ' The new element takes the shared prefix resource, the raw elemento name and
                    ' CfdiNamespace.
                    NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), elemento, CfdiNamespace))
                End If
            End Sub

            Public Property RuleName As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(213291)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865540) <> 0, "", "")
                End Get
                Set(value As String)
                    ' RuleName is required and throws MessageBoxException on empty input before
                    ' the node is selected.
                    If value = "" Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623776), CType(PrimaryResource.GetConstant(1865548), MessageBoxIcon))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(213291)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property RuleCode As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(1121408)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865552) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Empty input is skipped, so RuleCode cannot be cleared through this setter.
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(1121408)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property RuleValue As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(8821)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865560) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Select Case takes the first matching branch: Required throws on empty input,
                    ' and a mode equal to the resource constant exits without writing. Any other
                    ' mode falls through and writes the value even when it is empty; if the
                    ' constant converts to Required, the second branch is never reached.
                    Select Case Mode
                        Case RuleMode.Required
                            If value = "" Then
                                Throw New Exception(SecondaryResource.GetString2(4623825))
                            End If
                        Case CType(PrimaryResource.GetConstant(1865564), RuleMode)
                            If value = "" Then
                                ' Exit Property skips the write entirely, so in this mode an empty
                                ' value never clears an existing attribute.
                                Exit Property
                            End If
                    End Select
                    Dim atributo As String = SecondaryResource.GetString2(8821)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property RuleTag As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(213735)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865576) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Same mode handling as RuleValue, with its own error message resource.
                    Select Case Mode
                        Case RuleMode.Required
                            If value = "" Then
                                Throw New Exception(SecondaryResource.GetString2(4623900))
                            End If
                        Case CType(PrimaryResource.GetConstant(1865580), RuleMode)
                            If value = "" Then
                                Exit Property
                            End If
                    End Select
                    Dim atributo As String = SecondaryResource.GetString2(213735)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property RuleLabel As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(213338)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865592) <> 0, "", "")
                End Get
                Set(value As String)
                    ' RuleLabel, RuleUnit, RuleFormat, RuleSource and RuleTarget all ignore empty
                    ' input regardless of Mode.
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(213338)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property RuleUnit As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623981)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865600) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4623981)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property RuleFormat As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624002)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865608) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624002)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property RuleNote As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(213956)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865616) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Same mode handling as RuleValue and RuleTag, so switching Mode changes the
                    ' behaviour of all three setters at once.
                    Select Case Mode
                        Case RuleMode.Required
                            If value = "" Then
                                Throw New Exception(SecondaryResource.GetString2(4624023))
                            End If
                        Case CType(PrimaryResource.GetConstant(1865620), RuleMode)
                            If value = "" Then
                                Exit Property
                            End If
                    End Select
                    Dim atributo As String = SecondaryResource.GetString2(213956)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property RuleSource As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624098)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865632) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624098)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property RuleTarget As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624117)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865640) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624117)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Values tested by the Select Case blocks; Required is named directly there, while the
            ''' other branch compares against a cast resource constant.
            ''' </summary>
            Public Enum RuleMode As Integer
                Required = 0
                IfPresent = 1
            End Enum
        End Class

        ''' <summary>
        ''' Same construction as FieldRule but without a mode. Several properties reuse
        ''' attribute-name resources that FieldRule binds to other properties; for example
        ''' ReferenceTag reads the attribute that RuleValue writes, and ReferenceLabel the one
        ''' RuleTag writes.
        ''' </summary>
        Public NotInheritable Class ReferenceField
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _ruta As String = ""

            Public Sub New(xml As XmlDocument, rutaPadre As String, elemento As String, Optional EsModelo As Boolean = False)
                Documento = xml
                _ruta = rutaPadre
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _ruta &= SecondaryResource.GetString2(4624138) & elemento
                ' The nested If has the same effect as the combined condition in FieldRule:
                ' creation only when absent and not EsModelo.
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing Then
                    If Not EsModelo Then
                        NodoPadre = Documento.SelectSingleNode(rutaPadre, _nsm)
                        NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), elemento, CfdiNamespace))
                    End If
                End If
            End Sub

            Public Property ReferenceName As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624149)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865652) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Throws a plain Exception using the same message resource as
                    ' FieldRule.RuleName, which throws MessageBoxException for the same case.
                    If value = "" Then
                        Throw New Exception(SecondaryResource.GetString2(4623776))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(4624149)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property ReferenceValue As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624158)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865660) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624158)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' ReferenceTag, ReferenceLabel and ReferenceSource write unconditionally, including
            ''' empty strings.
            ''' </summary>
            Public Property ReferenceTag As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(8821)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865668) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(8821)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property ReferenceLabel As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(213735)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865672) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(213735)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' ReferenceUnit, ReferenceFormat, ReferenceNote, ReferenceTarget and ReferenceKey skip
            ''' empty input.
            ''' </summary>
            Public Property ReferenceUnit As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(213338)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865676) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(213338)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property ReferenceFormat As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4623981)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865684) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4623981)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property ReferenceNote As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624002)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865692) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624002)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property ReferenceSource As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624183)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865700) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4624183)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property ReferenceTarget As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624098)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865704) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624098)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property

            Public Property ReferenceKey As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624117)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865712) <> 0, "", "")
                End Get
                Set(value As String)
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624117)
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                        ValorAtributo(NodoPadre, atributo, value, "", "")
                    End If
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Single-attribute wrapper with the FieldRule construction pattern and the same
        ''' parent-path, separator and element joining.
        ''' </summary>
        Public NotInheritable Class CodeField
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _ruta As String = ""

            Public Sub New(xml As XmlDocument, rutaPadre As String, elemento As String, Optional EsModelo As Boolean = False)
                Documento = xml
                _ruta = rutaPadre
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _ruta &= SecondaryResource.GetString2(4624138) & elemento
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing AndAlso Not EsModelo Then
                    NodoPadre = Documento.SelectSingleNode(rutaPadre, _nsm)
                    NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), elemento, CfdiNamespace))
                End If
            End Sub

            Public Property CodeValue As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624194)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865720) <> 0, "", "")
                End Get
                Set(value As String)
                    ' An empty code throws a plain Exception before the node is selected.
                    If value = "" Then
                        Throw New Exception(SecondaryResource.GetString2(4624209))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(4624194)
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class

#Region "Nodo Conceptos"
        Partial Public NotInheritable Class ConceptList
            Inherits CollectionBase

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaConceptos As String
            Private _nodoComprobante As XmlNode
            Private _documento As XmlDocument
            ''' <summary>
            ''' Namespace URI read from a resource; used for the prefix binding and for the
            ''' container element this class creates.
            ''' </summary>
            Friend EspacioNombres As String
            Friend Contador As Integer

            ''' <summary>
            ''' Either creates the container and returns with an empty collection, or loads existing
            ''' concepts; a single construction does not do both.
            ''' </summary>
            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                ' Path of the concepts container; the Concept class stores the same path resource.
                _rutaConceptos = SecondaryResource.GetString2(4624278)
                EspacioNombres = SecondaryResource.GetString2(461297)
                ' Counter initialized from a resource constant each time a list is constructed.
                Contador = PrimaryResource.GetConstant(1865732)
                _documento = xml
                _nsm = New XmlNamespaceManager(xml.NameTable)
                ' Unlike the other sections, the prefix here is bound to EspacioNombres rather
                ' than CfdiNamespace. The element created below uses the same URI, so the existence
                ' check finds it on the next construction.
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), EspacioNombres)
                ' When the container is absent and EsModelo is False, the element is created and
                ' Exit Sub skips CargarConceptos, leaving the collection empty; with EsModelo
                ' True, loading runs even though no container exists.
                If _documento.SelectSingleNode(_rutaConceptos, _nsm) Is Nothing AndAlso Not EsModelo Then
                    ' The root must be found here through the EspacioNombres binding; a Nothing
                    ' result makes the AppendChild below throw NullReferenceException.
                    _nodoComprobante = _documento.SelectSingleNode(_rutaComprobante, _nsm)
                    _nodoComprobante.AppendChild(_documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1519198), EspacioNombres))
                    Exit Sub
                End If
                CargarConceptos()
            End Sub

            ''' <summary>
            ''' Casts the stored entry to Concept; an index outside 0 to Count minus 1 throws
            ''' ArgumentOutOfRangeException from the underlying list, and an entry of another type
            ''' throws InvalidCastException.
            ''' </summary>
            Default Public ReadOnly Property Item(indice As Integer) As Concept
                Get
                    Return CType(List(indice), Concept)
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Wraps one concept node passed in by the caller; properties read and write that node
        ''' directly instead of searching a path.
        ''' </summary>
        Public NotInheritable Class Concept
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaConcepto As String

            Public Sub New(xml As XmlDocument, nodo As XmlNode)
                _rutaConcepto = SecondaryResource.GetString2(4624278)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' NodoConcepto is a public auto property, so reassigning it later redirects every
                ' property, but not Impuestos, which was built from the original node.
                NodoConcepto = nodo
                ' Impuestos is built from the same node at construction, so each Concept runs its
                ' own transfer and withholding loaders once.
                Impuestos = New ConceptTaxes(Documento, NodoConcepto)
            End Sub

            Public Property NodoConcepto As XmlNode

            Public Property Impuestos As ConceptTaxes

            Public Property ConceptKey As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(67510)
                    ' Concept getters pass a resource constant as the fifth ValorAtributo argument
                    ' where the header getters pass an empty string.
                    Return ValorAtributo(NodoConcepto, atributo, PrimaryResource.GetConstant(1865736) <> 0, "", PrimaryResource.GetConstant(1865740))
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(67510)
                    ValorAtributo(NodoConcepto, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Unit is required on write; the existing comment above the check covers its message.
            ''' </summary>
            Public Property ConceptUnit As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(288372)
                    Return ValorAtributo(NodoConcepto, atributo, PrimaryResource.GetConstant(1865744) <> 0, "", PrimaryResource.GetConstant(1865748))
                End Get
                Set(value As String)
                    ' An empty unit raises an error before the node is touched. The message is
                    ' formatted with the attribute name.
                    If value = "" Then
                        Throw New Exception(String.Format(SecondaryResource.GetString2(4624372), SecondaryResource.GetString2(288372)))
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(288372)
                    ValorAtributo(NodoConcepto, atributo, value, "", "")
                End Set
            End Property

            Public Property ConceptDescription As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624457)
                    Return ValorAtributo(NodoConcepto, atributo, PrimaryResource.GetConstant(1865756) <> 0, "", PrimaryResource.GetConstant(1865760))
                End Get
                Set(value As String)
                    ' An empty description is replaced by a resource default before writing, so
                    ' this setter never stores an empty description.
                    If value = "" Then
                        value = SecondaryResource.GetString2(182154)
                    End If
                    Dim atributo As String = SecondaryResource.GetString2(4624457)
                    ValorAtributo(NodoConcepto, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Quantity and price stay strings; the setter writes whatever it receives, including
            ''' empty text, and callers format numbers themselves.
            ''' </summary>
            Public Property ConceptQuantity As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(79381)
                    Return ValorAtributo(NodoConcepto, atributo, PrimaryResource.GetConstant(1865768) <> 0, "", PrimaryResource.GetConstant(1865772))
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(79381)
                    ValorAtributo(NodoConcepto, atributo, value, "", "")
                End Set
            End Property

            Public Property ConceptPrice As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(1516271)
                    Return ValorAtributo(NodoConcepto, atributo, PrimaryResource.GetConstant(1865776) <> 0, "", PrimaryResource.GetConstant(1865780))
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(1516271)
                    ValorAtributo(NodoConcepto, atributo, value, "", "")
                End Set
            End Property

            Public Property ConceptCode As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624480)
                    Return ValorAtributo(NodoConcepto, atributo, PrimaryResource.GetConstant(1865784) <> 0, "", "")
                End Get
                Set(value As String)
                    ' An empty code is ignored, leaving any existing attribute in place.
                    If Not (value = "") Then
                        Dim atributo As String = SecondaryResource.GetString2(4624480)
                        ValorAtributo(NodoConcepto, atributo, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Each construction appends a new element to padre, so building it twice on one parent
            ''' produces two sibling elements; the wrapper then works only on the node it created.
            ''' </summary>
            Public NotInheritable Class ConceptInfo
                Inherits ReportXmlInfo

                Private _nodo As XmlNode

                Public Sub New(padre As XmlNode)
                    ' The document comes from padre.OwnerDocument, so padre must already belong to
                    ' a document.
                    Documento = padre.OwnerDocument
                    _nodo = padre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(5297042), CfdiNamespace))
                End Sub

                Public Property InfoText As String
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(5297016)
                        Return ValorAtributo(_nodo, atributo, PrimaryResource.GetConstant(1962196) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim atributo As String = SecondaryResource.GetString2(5297016)
                        ValorAtributo(_nodo, atributo, value, "", "")
                    End Set
                End Property

                Public Property InfoDate As DateTime
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(4629773)
                        ' Date.Parse applies no default: empty or unreadable text throws
                        ' FormatException.
                        Return Date.Parse(ValorAtributo(_nodo, atributo, PrimaryResource.GetConstant(1962200) <> 0, "", ""))
                    End Get
                    Set(value As DateTime)
                        Dim atributo As String = SecondaryResource.GetString2(4629773)
                        ' Written with a resource format string while the getter parses with
                        ' Date.Parse defaults, so the round trip needs that format to be one
                        ' Date.Parse accepts under the current culture.
                        ValorAtributo(_nodo, atributo, value.ToString(SecondaryResource.GetString2(391141)), "", "")
                    End Set
                End Property

                Public Property InfoNote As String
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(5297029)
                        Return ValorAtributo(_nodo, atributo, PrimaryResource.GetConstant(1962204) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim atributo As String = SecondaryResource.GetString2(5297029)
                        ValorAtributo(_nodo, atributo, value, "", "")
                    End Set
                End Property
            End Class

            ''' <summary>
            ''' Groups the transfer and withholding loaders for one product node; NodoCLS here is a
            ''' plain slot that the constructor leaves unset.
            ''' </summary>
            Public NotInheritable Class ConceptTaxes
                Inherits ReportXmlInfo

                Private _nsm As XmlNamespaceManager

                Public Sub New(xml As XmlDocument, nodo As XmlNode)
                    Documento = xml
                    _nsm = New XmlNamespaceManager(Documento.NameTable)
                    _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                    NodoProducto = nodo
                    ' Both loaders receive the same product node and the same document.
                    Traslados = New TransferTaxes(Documento, NodoProducto)
                    Retenciones = New WithholdingTaxes(Documento, NodoProducto)
                End Sub

                Public Property Traslados As TransferTaxes

                Public Property Retenciones As WithholdingTaxes

                Public Property NodoCLS As XmlNode

                Public Property NodoProducto As XmlNode

#Region "Impuestos Traslados"
                Partial Public NotInheritable Class TransferTaxes
                    Inherits ReportXmlInfo

                    Private _nsm As XmlNamespaceManager

                    Public Sub New(xml As XmlDocument, nodo As XmlNode)
                        ' The list and NodoProducto are set before CargarTraslados, so the loader
                        ' has a target list and a node to read from; moving the load earlier would
                        ' hand it Nothing for both.
                        Traslados = New List(Of TransferItem)()
                        Documento = xml
                        _nsm = New XmlNamespaceManager(Documento.NameTable)
                        _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        NodoProducto = nodo
                        CargarTraslados()
                    End Sub

                    Public Property NodoCLS As XmlNode

                    Public Property NodoProducto As XmlNode

                    Public Property Traslados As List(Of TransferItem)

                    ''' <summary>
                    ''' The constructor sets no node: NodoCLS has to be assigned before any property
                    ''' is used, or every access passes Nothing to ValorAtributo.
                    ''' </summary>
                    Public NotInheritable Class TransferItem
                        Inherits ReportXmlInfo

                        Private _nsm As XmlNamespaceManager

                        Public Sub New(xml As XmlDocument)
                            Documento = xml
                            _nsm = New XmlNamespaceManager(Documento.NameTable)
                            _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        End Sub

                        Public Property NodoCLS As XmlNode

                        Public Property TransferAmount As Double
                            Get
                                Dim atributo As String = SecondaryResource.GetString2(3928318)
                                ' CDbl with no default: an empty attribute throws
                                ' InvalidCastException here, unlike TransferBase and TransferRate,
                                ' which pass a default constant.
                                Return CDbl(ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962460) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim atributo As String = SecondaryResource.GetString2(3928318)
                                ValorAtributo(NodoCLS, atributo, CStr(value), "", "")
                            End Set
                        End Property

                        Public Property TransferKind As TransferTaxKind
                            Get
                                Dim resultado As TransferTaxKind
                                Dim atributo As String = SecondaryResource.GetString2(3928327)
                                Dim texto As String = ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962464) <> 0, "", "")
                                ' Three resource codes map to enum values taken from resource
                                ' constants; any other text, empty included, falls to Case Else
                                ' and its own constant.
                                Select Case texto
                                    Case SecondaryResource.GetString2(320009)
                                        resultado = CType(PrimaryResource.GetConstant(1962480), TransferTaxKind)
                                    Case SecondaryResource.GetString2(1518485)
                                        resultado = CType(PrimaryResource.GetConstant(1962484), TransferTaxKind)
                                    Case SecondaryResource.GetString2(1598803)
                                        resultado = CType(PrimaryResource.GetConstant(1962488), TransferTaxKind)
                                    Case Else
                                        resultado = CType(PrimaryResource.GetConstant(1962492), TransferTaxKind)
                                End Select
                                Return resultado
                            End Get
                            Set(value As TransferTaxKind)
                                Dim clave As String = ""
                                Dim atributo As String
                                ' A value outside Isr, Iva and Ieps matches no case, so clave
                                ' stays empty and an empty string is written.
                                Select Case value
                                    Case TransferTaxKind.Isr
                                        clave = SecondaryResource.GetString2(320009)
                                    Case TransferTaxKind.Iva
                                        clave = SecondaryResource.GetString2(1518485)
                                    Case TransferTaxKind.Ieps
                                        clave = SecondaryResource.GetString2(1598803)
                                End Select
                                atributo = SecondaryResource.GetString2(3928327)
                                ValorAtributo(NodoCLS, atributo, clave, "", "")
                            End Set
                        End Property

                        Public Property TransferRateType As TransferRateKind
                            Get
                                Dim resultado As TransferRateKind
                                Dim atributo As String = SecondaryResource.GetString2(5297787)
                                Dim texto As String = ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962496) <> 0, "", "")
                                ' Same mapping scheme as TransferKind with three rate-type codes
                                ' and a Case Else default.
                                Select Case texto
                                    Case SecondaryResource.GetString2(5297808)
                                        resultado = CType(PrimaryResource.GetConstant(1962512), TransferRateKind)
                                    Case SecondaryResource.GetString2(583001)
                                        resultado = CType(PrimaryResource.GetConstant(1962516), TransferRateKind)
                                    Case SecondaryResource.GetString2(52032)
                                        resultado = CType(PrimaryResource.GetConstant(1962520), TransferRateKind)
                                    Case Else
                                        resultado = CType(PrimaryResource.GetConstant(1962524), TransferRateKind)
                                End Select
                                Return resultado
                            End Get
                            Set(value As TransferRateKind)
                                Dim clave As String = ""
                                Dim atributo As String
                                ' As with TransferKind, an unlisted enum value writes an empty
                                ' string.
                                Select Case value
                                    Case TransferRateKind.Cuota
                                        clave = SecondaryResource.GetString2(5297808)
                                    Case TransferRateKind.Exento
                                        clave = SecondaryResource.GetString2(583001)
                                    Case TransferRateKind.Tasa
                                        clave = SecondaryResource.GetString2(52032)
                                End Select
                                atributo = SecondaryResource.GetString2(5297787)
                                ValorAtributo(NodoCLS, atributo, clave, "", "")
                            End Set
                        End Property

                        Public Property TransferBase As Double
                            Get
                                Dim atributo As String = SecondaryResource.GetString2(4624714)
                                ' TransferBase and TransferRate pass a constant as the fifth
                                ' argument before CDbl, which the amount getter does not.
                                Return CDbl(ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962528) <> 0, "", PrimaryResource.GetConstant(1962532)))
                            End Get
                            Set(value As Double)
                                Dim atributo As String = SecondaryResource.GetString2(4624714)
                                ValorAtributo(NodoCLS, atributo, CStr(value), "", "")
                            End Set
                        End Property

                        Public Property TransferRate As Double
                            Get
                                Dim atributo As String = SecondaryResource.GetString2(67510)
                                Return CDbl(ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962536) <> 0, "", PrimaryResource.GetConstant(1962540)))
                            End Get
                            Set(value As Double)
                                Dim atributo As String = SecondaryResource.GetString2(67510)
                                ValorAtributo(NodoCLS, atributo, CStr(value), "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Only these three members are mapped by the setter; any other integer
                        ''' cast to this type writes an empty code.
                        ''' </summary>
                        Public Enum TransferTaxKind As Integer
                            Isr = 0
                            Iva = 1
                            Ieps = 2
                        End Enum

                        ''' <summary>
                        ''' Only these three members are mapped by the rate-type setter; other
                        ''' values write an empty code.
                        ''' </summary>
                        Public Enum TransferRateKind As Integer
                            Tasa = 0
                            Cuota = 1
                            Exento = 2
                        End Enum
                    End Class
                End Class
#End Region

#Region "Impuestos Retenciones"
                Partial Public NotInheritable Class WithholdingTaxes
                    Inherits ReportXmlInfo

                    Private _nsm As XmlNamespaceManager

                    Public Sub New(xml As XmlDocument, nodo As XmlNode)
                        ' Same order rule as TransferTaxes: the list and product node are set
                        ' before CargarRetenciones runs.
                        Retenciones = New List(Of WithholdingItem)()
                        Documento = xml
                        _nsm = New XmlNamespaceManager(Documento.NameTable)
                        NodoProducto = nodo
                        _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        CargarRetenciones()
                    End Sub

                    Public Property NodoCLS As XmlNode

                    Public Property NodoProducto As XmlNode

                    Public Property Retenciones As List(Of WithholdingItem)

                    ''' <summary>
                    ''' Mirror of TransferItem for withholdings, with NodoCLS assigned by the caller
                    ''' after construction.
                    ''' </summary>
                    Public NotInheritable Class WithholdingItem
                        Inherits ReportXmlInfo

                        Private _nsm As XmlNamespaceManager

                        Public Sub New(xml As XmlDocument)
                            Documento = xml
                            _nsm = New XmlNamespaceManager(Documento.NameTable)
                            _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        End Sub

                        Public Property NodoCLS As XmlNode

                        Public Property WithholdingAmount As Double
                            Get
                                Dim atributo As String = SecondaryResource.GetString2(3928318)
                                ' Amount, base and rate all parse with CDbl and no default here,
                                ' so each throws InvalidCastException when its attribute is empty.
                                Return CDbl(ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962544) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim atributo As String = SecondaryResource.GetString2(3928318)
                                ValorAtributo(NodoCLS, atributo, CStr(value), "", "")
                            End Set
                        End Property

                        Public Property WithholdingKind As WithholdingTaxKind
                            Get
                                Dim resultado As WithholdingTaxKind
                                Dim atributo As String = SecondaryResource.GetString2(3928327)
                                Dim texto As String = ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962548) <> 0, "", "")
                                ' Same code-to-enum mapping as TransferKind, with its own resource
                                ' constants for the results.
                                Select Case texto
                                    Case SecondaryResource.GetString2(320009)
                                        resultado = CType(PrimaryResource.GetConstant(1962564), WithholdingTaxKind)
                                    Case SecondaryResource.GetString2(1518485)
                                        resultado = CType(PrimaryResource.GetConstant(1962568), WithholdingTaxKind)
                                    Case SecondaryResource.GetString2(1598803)
                                        resultado = CType(PrimaryResource.GetConstant(1962572), WithholdingTaxKind)
                                    Case Else
                                        resultado = CType(PrimaryResource.GetConstant(1962576), WithholdingTaxKind)
                                End Select
                                Return resultado
                            End Get
                            Set(value As WithholdingTaxKind)
                                Dim clave As String = ""
                                Dim atributo As String
                                ' An unlisted enum value leaves clave empty, which is then written
                                ' as the attribute.
                                Select Case value
                                    Case WithholdingTaxKind.Isr
                                        clave = SecondaryResource.GetString2(320009)
                                    Case WithholdingTaxKind.Iva
                                        clave = SecondaryResource.GetString2(1518485)
                                    Case WithholdingTaxKind.Ieps
                                        clave = SecondaryResource.GetString2(1598803)
                                End Select
                                atributo = SecondaryResource.GetString2(3928327)
                                ValorAtributo(NodoCLS, atributo, clave, "", "")
                            End Set
                        End Property

                        Public Property WithholdingRateType As WithholdingRateKind
                            Get
                                Dim resultado As WithholdingRateKind
                                Dim atributo As String = SecondaryResource.GetString2(5297787)
                                Dim texto As String = ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962580) <> 0, "", "")
                                ' Rate-type text maps through the same three codes as
                                ' TransferRateType.
                                Select Case texto
                                    Case SecondaryResource.GetString2(5297808)
                                        resultado = CType(PrimaryResource.GetConstant(1962596), WithholdingRateKind)
                                    Case SecondaryResource.GetString2(583001)
                                        resultado = CType(PrimaryResource.GetConstant(1962600), WithholdingRateKind)
                                    Case SecondaryResource.GetString2(52032)
                                        resultado = CType(PrimaryResource.GetConstant(1962604), WithholdingRateKind)
                                    Case Else
                                        resultado = CType(PrimaryResource.GetConstant(1962608), WithholdingRateKind)
                                End Select
                                Return resultado
                            End Get
                            Set(value As WithholdingRateKind)
                                Dim clave As String = ""
                                Dim atributo As String
                                Select Case value
                                    Case WithholdingRateKind.Cuota
                                        clave = SecondaryResource.GetString2(5297808)
                                    Case WithholdingRateKind.Exento
                                        clave = SecondaryResource.GetString2(583001)
                                    Case WithholdingRateKind.Tasa
                                        clave = SecondaryResource.GetString2(52032)
                                End Select
                                atributo = SecondaryResource.GetString2(5297787)
                                ValorAtributo(NodoCLS, atributo, clave, "", "")
                            End Set
                        End Property

                        Public Property WithholdingBase As Double
                            Get
                                Dim atributo As String = SecondaryResource.GetString2(4624714)
                                Return CDbl(ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962612) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim atributo As String = SecondaryResource.GetString2(4624714)
                                ValorAtributo(NodoCLS, atributo, CStr(value), "", "")
                            End Set
                        End Property

                        Public Property WithholdingRate As Double
                            Get
                                Dim atributo As String = SecondaryResource.GetString2(67510)
                                Return CDbl(ValorAtributo(NodoCLS, atributo, PrimaryResource.GetConstant(1962616) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim atributo As String = SecondaryResource.GetString2(67510)
                                ValorAtributo(NodoCLS, atributo, CStr(value), "", "")
                            End Set
                        End Property

                        Public Enum WithholdingTaxKind As Integer
                            Isr = 0
                            Iva = 1
                            Ieps = 2
                        End Enum

                        Public Enum WithholdingRateKind As Integer
                            Tasa = 0
                            Cuota = 1
                            Exento = 2
                        End Enum
                    End Class
                End Class
#End Region
            End Class
        End Class
#End Region

#Region "Nodo Impuestos"
        ''' <summary>
        ''' Taxes section under the root, with lazily created transfer and withholding totals.
        ''' </summary>
        Public NotInheritable Class InvoiceTotals
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaImpuestos As String
            Private _traslados As TransferTotals
            Private _retenciones As WithholdingTotals

            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                _rutaImpuestos = SecondaryResource.GetString2(4624624)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The taxes element is appended under the root only when absent and EsModelo is
                ' False; the root must exist for AppendChild to succeed.
                If Documento.SelectSingleNode(_rutaImpuestos, _nsm) Is Nothing Then
                    If Not EsModelo Then
                        NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                        NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(465426), CfdiNamespace))
                    End If
                End If
            End Sub

            Public ReadOnly Property Traslados As TransferTotals
                Get
                    ' Created on first access and cached, so the TransferTotals constructor, which
                    ' may append a container, runs at most once per InvoiceTotals; its EsModelo
                    ' comes from a resource constant.
                    If _traslados Is Nothing Then
                        _traslados = New TransferTotals(Documento, PrimaryResource.GetConstant(1865792) <> 0)
                    End If
                    Return _traslados
                End Get
            End Property

            Public ReadOnly Property Retenciones As WithholdingTotals
                Get
                    ' Same lazy creation for withholdings; repeated reads return the same
                    ' instance.
                    If _retenciones Is Nothing Then
                        _retenciones = New WithholdingTotals(Documento, PrimaryResource.GetConstant(1865796) <> 0)
                    End If
                    Return _retenciones
                End Get
            End Property

            ''' <summary>
            ''' Both totals attributes are read and written on the taxes node with no validation, so
            ''' empty strings are written as given.
            ''' </summary>
            Public Property TotalText As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624526)
                    NodoPadre = Documento.SelectSingleNode(_rutaImpuestos, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865800) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4624526)
                    NodoPadre = Documento.SelectSingleNode(_rutaImpuestos, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property TotalNote As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624577)
                    NodoPadre = Documento.SelectSingleNode(_rutaImpuestos, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865804) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4624577)
                    NodoPadre = Documento.SelectSingleNode(_rutaImpuestos, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class

        Partial Public NotInheritable Class TransferTotals
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaImpuestos As String
            Private _ruta As String

            ''' <summary>
            ''' _ruta is the taxes path followed by a resource suffix that addresses the transfers
            ''' container.
            ''' </summary>
            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaImpuestos = SecondaryResource.GetString2(4624624)
                _ruta = SecondaryResource.GetString2(4624624)
                ' The list is created before any early exit, so Traslados is never Nothing even
                ' when loading is skipped.
                Traslados = New List(Of TransferDetail)()
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _ruta &= SecondaryResource.GetString2(4624685)
                ' When the container is absent and EsModelo is False it is appended and Exit Sub
                ' skips CargarTrasladosTotales, leaving Traslados empty; otherwise the existing
                ' container is loaded.
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing AndAlso Not EsModelo Then
                    NodoPadre = Documento.SelectSingleNode(_rutaImpuestos, _nsm)
                    NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(2314142), CfdiNamespace))
                    Exit Sub
                End If
                CargarTrasladosTotales()
            End Sub

            Public Property Traslados As List(Of TransferDetail)
        End Class

        Public NotInheritable Class TransferDetail
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaTraslados As String
            Private _ruta As String

            ''' <summary>
            ''' When no detail node exists and EsModelo is False, one empty detail element is
            ''' appended to the transfers container and bound, and the constructor returns early. Otherwise the
            ''' accessors work on the nodo argument, which defaults to Nothing, so callers reading
            ''' an existing detail must pass its node.
            ''' </summary>
            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False, Optional nodo As XmlNode = Nothing)
                _rutaTraslados = SecondaryResource.GetString2(4624735)
                _ruta = SecondaryResource.GetString2(4624735)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' _ruta extends the transfers path with a detail suffix, and the check below looks
                ' for any detail element under it.
                _ruta &= SecondaryResource.GetString2(4624824)
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing AndAlso Not EsModelo Then
                    NodoPadre = Documento.SelectSingleNode(_rutaTraslados, _nsm)
                    ' AppendChild returns the inserted element, and that element becomes
                    ' NodoPadre, so the properties write into the new detail.
                    NodoPadre = NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(4625545), CfdiNamespace))
                    Exit Sub
                End If
                NodoPadre = nodo
            End Sub

            Public Property TransferTotalAmount As Double
                Get
                    Dim resultado As Double
                    Dim atributo As String = SecondaryResource.GetString2(67510)
                    ' Empty text yields the resource default number; other text goes through CDbl.
                    Dim texto As String = ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865816) <> 0, "", "")
                    If texto = "" Then
                        resultado = PrimaryResource.GetNumber(1865824)
                    Else
                        resultado = CDbl(texto)
                    End If
                    Return resultado
                End Get
                Set(value As Double)
                    Dim atributo As String = SecondaryResource.GetString2(67510)
                    ' Only this setter falls back: with no node bound it selects the first element
                    ' matching _ruta, so on a document with three details it writes into the first
                    ' one.
                    If NodoPadre Is Nothing Then
                        NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    End If
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            Public Property TransferTotalRate As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4624714)
                    ' TransferTotalRate and TransferTotalKind have no fallback and pass NodoPadre
                    ' as it is, Nothing included.
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865832) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(4624714)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property TransferTotalKind As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(3928327)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865836) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(3928327)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class

        Partial Public NotInheritable Class WithholdingTotals
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaImpuestos As String
            Private _ruta As String

            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False)
                _rutaImpuestos = SecondaryResource.GetString2(4624624)
                _ruta = SecondaryResource.GetString2(4624624)
                ' The list is created before any exit; the container is appended and loading
                ' skipped only when it is absent and EsModelo is False.
                Retenciones = New List(Of WithholdingDetail)()
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _ruta &= SecondaryResource.GetString2(4624976)
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing Then
                    If Not EsModelo Then
                        NodoPadre = Documento.SelectSingleNode(_rutaImpuestos, _nsm)
                        NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1596850), CfdiNamespace))
                        Exit Sub
                    End If
                End If
                CargarRetencionesTotales()
            End Sub

            Public Property Retenciones As List(Of WithholdingDetail)

            ''' <summary>
            ''' Recomputed on every read from the container's children; nothing is cached between
            ''' reads.
            ''' </summary>
            Public ReadOnly Property WithholdingTotalAmount As Double
                Get
                    NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                    Dim resultado As Double
                    Dim suma As Double
                    ' With no container a message box shows the path text and the result is the
                    ' resource default number, so callers receive a value instead of an exception.
                    If NodoPadre Is Nothing Then
                        AppSettings.MostrarMensaje(_ruta, CType(PrimaryResource.GetConstant(1865848), MessageBoxButtons), CType(PrimaryResource.GetConstant(1865852), MessageBoxIcon))
                        resultado = PrimaryResource.GetNumber(1865856)
                    Else
                        ' suma starts from a resource constant and grows by one formatted amount
                        ' per child whose selector attribute equals a resource code; with three
                        ' children of which two carry that code, only those two amounts are added.
                        suma = PrimaryResource.GetNumber(1865864)
                        For Each nodo As XmlNode In NodoPadre.ChildNodes
                            If ValorAtributo(nodo, SecondaryResource.GetString2(4624944), PrimaryResource.GetConstant(1865872) <> 0, "", "") = SecondaryResource.GetString2(68380) Then
                                ' ValorConFormato receives the raw amount text, a resource
                                ' constant and a format resource; its result is added to suma and
                                ' the total passed through CDbl.
                                suma = CDbl(suma + AppSettings.ValorConFormato(ValorAtributo(nodo, SecondaryResource.GetString2(4624961), PrimaryResource.GetConstant(1865880) <> 0, "", ""), PrimaryResource.GetConstant(1865884), SecondaryResource.GetString2(363259)))
                            End If
                        Next
                        resultado = suma
                    End If
                    Return resultado
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Same pattern as TransferDetail: a new detail element is created and bound when none
        ''' exists and EsModelo is False; otherwise the caller's node is used.
        ''' </summary>
        Public NotInheritable Class WithholdingDetail
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaRetenciones As String
            Private _ruta As String

            Public Sub New(xml As XmlDocument, Optional EsModelo As Boolean = False, Optional nodo As XmlNode = Nothing)
                _rutaRetenciones = SecondaryResource.GetString2(4624851)
                _ruta = SecondaryResource.GetString2(4624851)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _ruta &= SecondaryResource.GetString2(4625009)
                If Documento.SelectSingleNode(_ruta, _nsm) Is Nothing Then
                    If Not EsModelo Then
                        NodoPadre = Documento.SelectSingleNode(_rutaRetenciones, _nsm)
                        ' The element returned by AppendChild becomes NodoPadre before the early
                        ' exit, so the properties address the newly created withholding.
                        Dim nodoRetencion As XmlNode = NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(4625562), CfdiNamespace))
                        NodoPadre = nodoRetencion
                        Exit Sub
                    End If
                End If
                NodoPadre = nodo
            End Sub

            Public Property WithholdingDetailAmount As Double
                Get
                    Dim resultado As Double
                    Dim atributo As String = SecondaryResource.GetString2(67510)
                    Dim texto As String = ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865888) <> 0, "", "")
                    If texto = "" Then
                        resultado = PrimaryResource.GetNumber(1865896)
                    Else
                        resultado = CDbl(texto)
                    End If
                    Return resultado
                End Get
                Set(value As Double)
                    Dim atributo As String = SecondaryResource.GetString2(67510)
                    ' No Nothing fallback here, unlike the amount setter of TransferDetail.
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            Public Property WithholdingDetailKind As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(3928327)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865904) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(3928327)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class
#End Region

#Region "Complemento de pago"
        ''' <summary>
        ''' Payment complement: ensures a complement element under the root and a payment element
        ''' inside it, then builds the Voucher over the same document.
        ''' </summary>
        Public NotInheritable Class Payment
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaComplemento As String
            Private _rutaPago As String
            Friend NodoPago As XmlNode
            Friend Comprobante As Voucher

            Public Sub New(xml As XmlDocument, Optional EsNuevo As Boolean = True, Optional EsModelo As Boolean = False)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                _rutaComplemento = SecondaryResource.GetString2(4625184)
                _rutaPago = SecondaryResource.GetString2(2954310)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' A second prefix is bound to ComplementNamespace. The payment element is created in that
                ' namespace, and the first prefix cannot match it.
                _nsm.AddNamespace(SecondaryResource.GetString2(386032), ComplementNamespace)
                NodoPadre = Documento.SelectSingleNode(_rutaComplemento, _nsm)
                ' The complement element is created whenever absent, regardless of EsModelo, and
                ' re-selected afterwards so NodoPadre points at the node now in the tree.
                If NodoPadre Is Nothing Then
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(2901049), CfdiNamespace))
                    NodoPadre = Documento.SelectSingleNode(_rutaComplemento, _nsm)
                End If
                ' The payment node is searched relative to the complement node; the properties
                ' below instead evaluate _rutaPago against the whole document.
                NodoPago = NodoPadre.SelectSingleNode(_rutaPago, _nsm)
                ' EsModelo matters only here: with EsModelo True and no payment element, NodoPago
                ' stays Nothing.
                If NodoPago Is Nothing AndAlso Not EsModelo Then
                    ' Created with the second prefix and ComplementNamespace, matching the binding
                    ' added above.
                    NodoPago = NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386032), SecondaryResource.GetString2(4625581), ComplementNamespace))
                End If
                ' Voucher's constructor calls SelectSingleNode on the complement node, so it runs
                ' last, after the complement is guaranteed to exist.
                Comprobante = New Voucher(Documento)
            End Sub

            Public Property PaymentText As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(2955337)
                    ' Each payment property re-selects _rutaPago from the document, independent of
                    ' NodoPago.
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865908) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(2955337)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property PaymentNumber As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(70519)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ' PaymentNumber passes a resource string as the fourth ValorAtributo argument
                    ' where the other payment getters pass an empty string.
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865912) <> 0, SecondaryResource.GetString2(4625038), "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(70519)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property PaymentBank As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(2955354)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865916) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(2955354)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property PaymentAccount As String
                Get
                    ' Uses the same attribute-name resource as the header's Seal property, on the
                    ' payment node instead of the root.
                    Dim atributo As String = SecondaryResource.GetString2(49364)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865920) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(49364)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property PaymentReference As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(834595)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865924) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(834595)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property PaymentDate As DateTime
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386088)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ' Same replace-then-ConvertirFecha route as the header's IssueDate, with its
                    ' own flag constants.
                    Return AppSettings.ConvertirFecha(ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865928) <> 0, "", "").Replace(SecondaryResource.GetString2(386338), SecondaryResource.GetString2(59914)), PrimaryResource.GetConstant(1865932) <> 0, PrimaryResource.GetConstant(1865936) <> 0, SecondaryResource.GetString2(386341))
                End Get
                Set(value As DateTime)
                    Dim atributo As String = SecondaryResource.GetString2(386088)
                    NodoPadre = Documento.SelectSingleNode(_rutaPago, _nsm)
                    ValorAtributo(NodoPadre, atributo, value.ToString(SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Address element under the root, created in the constructor whenever absent; unlike the
        ''' other sections it has no EsModelo option.
        ''' </summary>
        Public NotInheritable Class Address
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaDomicilio As String

            Public Sub New(xml As XmlDocument)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                _rutaDomicilio = SecondaryResource.GetString2(4625249)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The root has to exist when the address element is absent, or AppendChild throws
                ' NullReferenceException.
                If Documento.SelectSingleNode(_rutaDomicilio, _nsm) Is Nothing Then
                    NodoPadre = Documento.SelectSingleNode(_rutaComprobante, _nsm)
                    NodoPadre.AppendChild(Documento.CreateElement(SecondaryResource.GetString2(386032), SecondaryResource.GetString2(4625316), CfdiNamespace))
                End If
            End Sub

            Public Property Street As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386182)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865940) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(386182)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property City As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(70519)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865944) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(70519)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Written with the same format resource as IssueDate but read back with CDate under
            ''' the current culture; text CDate cannot parse throws InvalidCastException.
            ''' </summary>
            Public Property IssueTime As DateTime
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386088)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    Return CDate(ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865948) <> 0, "", ""))
                End Get
                Set(value As DateTime)
                    Dim atributo As String = SecondaryResource.GetString2(386088)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    ValorAtributo(NodoPadre, atributo, value.ToString(SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property

            Public Property State As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386148)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865952) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(386148)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property Country As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386115)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865956) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(386115)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property PostalCode As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386165)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865960) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(386165)
                    NodoPadre = Documento.SelectSingleNode(_rutaDomicilio, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Voucher data inside the payment complement; binds a second prefix to Setting12 so the
        ''' document path can be resolved.
        ''' </summary>
        Public NotInheritable Class Voucher
            Inherits ReportXmlInfo

            Private _nsm As XmlNamespaceManager
            Private _rutaComprobante As String
            Private _rutaComplemento As String
            ''' <summary>
            ''' Holds the node found at construction; the properties re-select _rutaDocumento from
            ''' the document rather than reading this field.
            ''' </summary>
            Friend VoucherNodeKey As XmlNode
            Friend VoucherNodeTotal As XmlNode
            ''' <summary>
            ''' Friend slots for amount and total nodes and wrappers; this constructor assigns none
            ''' of them.
            ''' </summary>
            Friend NodoImportes As XmlNode
            Friend NodoTotales As XmlNode
            Friend Importes As VoucherAmounts
            Friend Totales As VoucherTotals
            Private _rutaDocumento As String

            Public Sub New(xml As XmlDocument)
                _rutaComprobante = SecondaryResource.GetString2(2953609)
                _rutaComplemento = SecondaryResource.GetString2(4625184)
                _rutaDocumento = SecondaryResource.GetString2(4625411)
                Documento = xml
                _nsm = New XmlNamespaceManager(Documento.NameTable)
                _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                _nsm.AddNamespace(SecondaryResource.GetString2(4625528), Setting12)
                NodoPadre = Documento.SelectSingleNode(_rutaComplemento, _nsm)
                ' The complement must exist before Voucher is constructed, since a Nothing
                ' NodoPadre makes this call throw NullReferenceException; Payment creates it
                ' beforehand.
                VoucherNodeKey = NodoPadre.SelectSingleNode(_rutaDocumento, _nsm)
            End Sub

            Public Property VoucherKey As String
                Get
                    Dim atributo As String = SecondaryResource.GetString2(386182)
                    ' Voucher properties evaluate _rutaDocumento against the whole document, while
                    ' the constructor searched it under the complement node.
                    NodoPadre = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                    Return ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865964) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim atributo As String = SecondaryResource.GetString2(386182)
                    NodoPadre = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                    ValorAtributo(NodoPadre, atributo, value, "", "")
                End Set
            End Property

            Public Property VoucherTotal As Double
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4625341)
                    NodoPadre = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                    ' VoucherTotal and VoucherDiscount pass a default constant as the fifth
                    ' argument before CDbl.
                    Return CDbl(ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865968) <> 0, "", PrimaryResource.GetConstant(1865972)))
                End Get
                Set(value As Double)
                    ' Math.Round uses banker's rounding by default, so a value exactly halfway
                    ' rounds to the even digit: at two places 2.125 becomes 2.12 and 2.375 becomes
                    ' 2.38. The digit count comes from a resource constant.
                    value = Math.Round(value, PrimaryResource.GetConstant(1865976))
                    Dim atributo As String = SecondaryResource.GetString2(4625341)
                    NodoPadre = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            Public Property VoucherDiscount As Double
                Get
                    Dim atributo As String = SecondaryResource.GetString2(4625378)
                    NodoPadre = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                    Return CDbl(ValorAtributo(NodoPadre, atributo, PrimaryResource.GetConstant(1865980) <> 0, "", PrimaryResource.GetConstant(1865984)))
                End Get
                Set(value As Double)
                    ' Discount is rounded the same way before CStr writes it, with its own digit
                    ' constant.
                    value = Math.Round(value, PrimaryResource.GetConstant(1865988))
                    Dim atributo As String = SecondaryResource.GetString2(4625378)
                    NodoPadre = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                    ValorAtributo(NodoPadre, atributo, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Amount wrapper over NodoImporte, which the constructor leaves unset; the owner must
            ''' assign it before any property is used.
            ''' </summary>
            Public NotInheritable Class VoucherAmounts
                Inherits ReportXmlInfo

                Private _nsm As XmlNamespaceManager
                Private _rutaDocumento As String
                Friend NodoImporte As XmlNode

                Public Sub New(xml As XmlDocument)
                    _rutaDocumento = SecondaryResource.GetString2(4625411)
                    Documento = xml
                    _nsm = New XmlNamespaceManager(Documento.NameTable)
                    _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                    _nsm.AddNamespace(SecondaryResource.GetString2(4625528), Setting12)
                End Sub

                Public Property AmountText As String
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(5297081)
                        Return ValorAtributo(NodoImporte, atributo, PrimaryResource.GetConstant(1962208) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim atributo As String = SecondaryResource.GetString2(5297081)
                        ValorAtributo(NodoImporte, atributo, value, "", "")
                    End Set
                End Property

                Public Property AmountValue As Double
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(5297110)
                        Return CDbl(ValorAtributo(NodoImporte, atributo, PrimaryResource.GetConstant(1962212) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        ' Values are rounded before CStr writes them, so the stored text is the
                        ' rounded value in the current culture's format.
                        value = Math.Round(value, PrimaryResource.GetConstant(1962216))
                        Dim atributo As String = SecondaryResource.GetString2(5297110)
                        ValorAtributo(NodoImporte, atributo, CStr(value), "", "")
                    End Set
                End Property

                Public Property AmountBase As Double
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(67510)
                        ' AmountValue and AmountBase parse with CDbl and no default, so an empty
                        ' attribute throws InvalidCastException.
                        Return CDbl(ValorAtributo(NodoImporte, atributo, PrimaryResource.GetConstant(1962220) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        value = Math.Round(value, PrimaryResource.GetConstant(1962224))
                        Dim atributo As String = SecondaryResource.GetString2(67510)
                        ValorAtributo(NodoImporte, atributo, CStr(value), "", "")
                    End Set
                End Property
            End Class

            Partial Public NotInheritable Class VoucherTotals
                Inherits ReportXmlInfo

                Private _nsm As XmlNamespaceManager
                Private _rutaDocumento As String
                Friend NodoTotal As XmlNode

                Public Sub New(xml As XmlDocument)
                    _rutaDocumento = SecondaryResource.GetString2(4625411)
                    Documento = xml
                    _nsm = New XmlNamespaceManager(Documento.NameTable)
                    _nsm.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                    _nsm.AddNamespace(SecondaryResource.GetString2(4625528), Setting12)
                    ' CargarTotales is called last, once _rutaDocumento, Documento and both prefix
                    ' bindings are in place.
                    CargarTotales()
                End Sub

                Public Property TotalText As String
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(5297315)
                        Return ValorAtributo(NodoTotal, atributo, PrimaryResource.GetConstant(1962228) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim atributo As String = SecondaryResource.GetString2(5297315)
                        ValorAtributo(NodoTotal, atributo, value, "", "")
                    End Set
                End Property

                Public Property TotalValue As Double
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(5297348)
                        Return CDbl(ValorAtributo(NodoTotal, atributo, PrimaryResource.GetConstant(1962232) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        ' TotalValue and TotalBase round with their own digit constants before
                        ' writing.
                        value = Math.Round(value, PrimaryResource.GetConstant(1962236))
                        Dim atributo As String = SecondaryResource.GetString2(5297348)
                        ValorAtributo(NodoTotal, atributo, CStr(value), "", "")
                    End Set
                End Property

                Public Property TotalBase As Double
                    Get
                        Dim atributo As String = SecondaryResource.GetString2(67510)
                        ' No default is passed, so an empty base attribute makes CDbl throw
                        ' InvalidCastException.
                        Return CDbl(ValorAtributo(NodoTotal, atributo, PrimaryResource.GetConstant(1962240) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        value = Math.Round(value, PrimaryResource.GetConstant(1962244))
                        Dim atributo As String = SecondaryResource.GetString2(67510)
                        ValorAtributo(NodoTotal, atributo, CStr(value), "", "")
                    End Set
                End Property
            End Class
        End Class
#End Region
#End Region

    End Class
End Namespace
