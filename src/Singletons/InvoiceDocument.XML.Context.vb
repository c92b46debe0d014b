Option Compare Text
Imports System.Xml

Namespace Singletons
    Partial Public NotInheritable Class InvoiceDocument

        ''' <summary>
        ''' Reads and writes attributes of the root element. Every property selects the root again
        ''' through rootPath, so it also finds a root created after this object was built.
        ''' </summary>
        Public NotInheritable Class InvoiceHeader
            Inherits ReportXmlInfo

            ''' <summary>
            ''' Filled only on the branch that builds a new skeleton. It stays Nothing when the
            ''' constructor finds a root already present, or when it is called with existing True.
            ''' </summary>
            Private declaration As XmlDeclaration
            ''' <summary>
            ''' Each instance builds its own manager, so a prefix added here is not visible to the
            ''' other section classes; each of them registers the same prefix again.
            ''' </summary>
            Private namespaceManager As XmlNamespaceManager
            ''' <summary>
            ''' A field initializer, so it is evaluated when the object is created and before the
            ''' constructor body runs. That is why the first root lookup in the constructor can
            ''' already use it.
            ''' </summary>
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' exchangeRateText, voucherTypeText, paymentMethodText, noteText and originText get a
            ''' copy of what their setters last received. The getters never read these fields; they
            ''' always return the attribute text held in the document.
            ''' </summary>
            Private exchangeRateText As String
            Private amountText As String
            Private voucherTypeText As String
            Private paymentMethodText As String
            Private noteText As String
            Private originText As String

            ''' <summary>
            ''' With existing False and no root present, this builds a skeleton: XML declaration,
            ''' root element in CfdiNamespace and a schema-location attribute. With existing True,
            ''' or with a root already there, the document is left untouched and the properties
            ''' below select whatever root is present.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, Optional existing As Boolean = False)
                ' Assigned first because every later step, starting with the NameTable below, goes
                ' through Me.Document.
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                ' XPath 1.0 has no default namespace, so an unprefixed step matches only elements
                ' with no namespace. Paths reach elements in CfdiNamespace only through a prefix
                ' bound here, and a prefix used in a path but never added makes SelectSingleNode
                ' raise XPathException.
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' This lookup decides everything: when it finds a node, the document is left
                ' exactly as it was passed in, whatever existing says.
                If Me.Document.SelectSingleNode(rootPath, namespaceManager) Is Nothing Then
                    ' existing True with no root leaves the document empty. Every property then
                    ' selects Nothing for the root on each call and passes that on to
                    ' AttributeValue.
                    If Not existing Then
                        ' The declaration has to go in before the root element, because
                        ' XmlDocument accepts a declaration only as its first node.
                        ' DocumentElement is Nothing at this point, so InsertBefore adds the
                        ' declaration at the end of the still-empty child list.
                        declaration = Me.Document.CreateXmlDeclaration(SecondaryResource.GetString2(230782), SecondaryResource.GetString2(3403825), SharedHolder2183.SharedText218)
                        Me.Document.InsertBefore(declaration, Me.Document.DocumentElement)
                        ' Prefix, local name and namespace are passed separately so that the root
                        ' serializes with its prefix bound to CfdiNamespace.
                        Me.Node = Me.Document.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1512038), CfdiNamespace)
                        ' Appending makes this element DocumentElement, which the schema-attribute
                        ' step below relies on. If the document already holds a root that rootPath
                        ' does not match, XmlDocument refuses a second element and AppendChild
                        ' raises InvalidOperationException.
                        Me.Document.AppendChild(Me.Node)
                        ' The attribute is built from three resources, a prefix, a local name and
                        ' a namespace URI, so it is namespace-qualified rather than a plain name
                        ' on the root.
                        Dim schemaAttribute As XmlAttribute = Me.Document.CreateAttribute(SecondaryResource.GetString2(4623505), SecondaryResource.GetString2(4623512), SecondaryResource.GetString2(4622709))
                        ' The value is set before the attribute is attached, so the attribute
                        ' carries it from the moment it joins the root.
                        schemaAttribute.Value = SchemaLocation
                        ' SetAttributeNode replaces an attribute with the same name and namespace
                        ' instead of adding a second one.
                        Me.Document.DocumentElement.SetAttributeNode(schemaAttribute)
                    End If
                End If
            End Sub

            ''' <summary>
            ''' Getter and setter both take the attribute name from resource 248910. Changing the id
            ''' in only one of them would make reads and writes target different attributes, and the
            ''' same pairing holds for every property below.
            ''' </summary>
            Public Property Series As String
                Get
                    ' Each getter converts a constant to a Boolean by comparing it with zero and
                    ' passes it as the third argument; the setters pass the value text in that
                    ' position.
                    Dim attributeName As String = SecondaryResource.GetString2(248910)
                    ' Me.Node is shared by all properties of this object. After any call it points
                    ' at the root selected by that call, not at the element the constructor may
                    ' have created.
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' When no root is present, Me.Node is Nothing here and goes to AttributeValue
                    ' as it is; nothing in this class checks it first.
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864624) <> 0, "", "")
                End Get
                Set(value As String)
                    ' An empty series is skipped, not written, so this setter cannot clear a
                    ' series that is already stored.
                    If value <> "" Then
                        ' The name and the root are resolved inside the If, so a skipped empty
                        ' value does no lookup and leaves Me.Node as the previous call set it.
                        Dim attributeName As String = SecondaryResource.GetString2(248910)
                        Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Folio pairs getter and setter on resource 270951. The getter has no empty check and
            ''' returns whatever AttributeValue gives for the root.
            ''' </summary>
            Public Property Folio As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(270951)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864632) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Same rule as Series: empty input leaves the stored folio as it is.
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(270951)
                        Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' The getter applies no check of its own; the non-empty rule lives only on the write
            ''' path, through resource 4622922.
            ''' </summary>
            Public Property PaymentForm As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4622922)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864640) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Resolved before the empty check because the exception message below is built
                    ' from this name.
                    Dim attributeName As String = SecondaryResource.GetString2(4622922)
                    ' An empty payment form is rejected before the root is selected, so a failed
                    ' call writes nothing. The message is formatted with the attribute name.
                    If value = "" Then
                        ' String.Format fills the placeholders of resource 4622953 with the
                        ' attribute name. A message with a placeholder index above zero would make
                        ' String.Format raise FormatException, since only one argument is passed.
                        Throw New Exception(String.Format(SecondaryResource.GetString2(4622953), attributeName))
                    End If
                    ' Reached only for non-empty text; the root is selected afresh, as in every
                    ' setter of this class.
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' CertificateNumber reads and writes resource 4623042; like PaymentForm it refuses
            ''' empty text on write, but with a different exception type.
            ''' </summary>
            Public Property CertificateNumber As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623042)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864648) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Raises MessageBoxException with a message and an icon instead of a plain
                    ' Exception; the document is not touched when the check fails.
                    If value = "" Then
                        ' CType to MessageBoxIcon does not validate: whatever integer constant
                        ' 1864656 holds becomes the icon value, whether or not the enum names it.
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623077), CType(PrimaryResource.GetConstant(1864656), MessageBoxIcon))
                    End If
                    ' Unlike PaymentForm, the name is resolved after the check, because this
                    ' message does not include it.
                    Dim attributeName As String = SecondaryResource.GetString2(4623042)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Stored as text, so the Double survives only through the CStr and CDbl pair. Example:
            ''' setting 17.25 writes "17.25" where the decimal separator is a period and "17,25"
            ''' where it is a comma, and each machine reads its own text back as 17.25.
            ''' </summary>
            Public Property ExchangeRate As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(68978)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' The third argument is the Boolean from constant 1864660. The returned text
                    ' is tested for emptiness before any conversion.
                    Dim text As String = AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864660) <> 0, "", "")
                    ' Empty text returns the fallback from GetNumber instead of reaching CDbl,
                    ' which would throw on it. CDbl parses with the current culture, so "17.5"
                    ' reads as 17.5 only where the decimal separator is a period.
                    If text = "" Then
                        ' GetNumber(1864668) is used only for empty text; whitespace or letters
                        ' still go to CDbl.
                        result = PrimaryResource.GetNumber(1864668)
                    Else
                        ' Reached for any non-empty text. CDbl raises InvalidCastException when
                        ' that text is not a number in the current culture.
                        result = CDbl(text)
                    End If
                    Return result
                End Get
                Set(value As Double)
                    ' The same CStr text is computed again for the attribute below, so the field
                    ' and the document receive identical strings.
                    exchangeRateText = CStr(value)
                    Dim attributeName As String = SecondaryResource.GetString2(68978)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' CStr also follows the current culture, so the stored text and a later CDbl
                    ' read agree on one machine but can differ between regional settings.
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Subtotal pairs getter and setter on resource 68363. The value round-trips as
            ''' culture-dependent text, exactly as ExchangeRate does.
            ''' </summary>
            Public Property Subtotal As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(68363)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Constant 1864676 supplies the Boolean; only empty text avoids CDbl.
                    Dim text As String = AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864676) <> 0, "", "")
                    ' Same fallback as ExchangeRate when the subtotal text is empty.
                    If text = "" Then
                        ' GetNumber(1864684) is this property's own fallback, separate from the
                        ' one ExchangeRate uses.
                        result = PrimaryResource.GetNumber(1864684)
                    Else
                        ' Non-empty text must parse in the current culture, or this line raises
                        ' InvalidCastException.
                        result = CDbl(text)
                    End If
                    Return result
                End Get
                Set(value As Double)
                    amountText = CStr(value)
                    Dim attributeName As String = SecondaryResource.GetString2(68363)
                    ' The root is selected afresh, so a root created after this object was built
                    ' still receives the subtotal.
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Written as CStr gives it, with no rounding and no fixed number of decimals.
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Total reads and writes resource 174701 on the root. Its fallback for empty text
            ''' comes from GetNumber(1864700).
            ''' </summary>
            Public Property Total As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(174701)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Dim text As String = AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864692) <> 0, "", "")
                    ' Same fallback rule as Subtotal; nonnumeric text still makes CDbl throw
                    ' InvalidCastException.
                    If text = "" Then
                        ' Each of ExchangeRate, Subtotal and Total draws on its own number
                        ' resource, so their defaults for empty text can differ.
                        result = PrimaryResource.GetNumber(1864700)
                    Else
                        result = CDbl(text)
                    End If
                    Return result
                End Get
                Set(value As Double)
                    amountText = CStr(value)
                    Dim attributeName As String = SecondaryResource.GetString2(174701)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' No rounding is applied here either, so the stored total carries every digit
                    ' CStr produces for the Double.
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Currency stays text in both directions; no conversion, check or default is applied
            ''' on either path.
            ''' </summary>
            Public Property Currency As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623156)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864708) <> 0, "", "")
                End Get
                Set(value As String)
                    amountText = value
                    Dim attributeName As String = SecondaryResource.GetString2(4623156)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Written even when empty, unlike Series or Folio.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' VoucherType reads and writes resource 834572 with no validation in either direction.
            ''' </summary>
            Public Property VoucherType As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(834572)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864712) <> 0, "", "")
                End Get
                Set(value As String)
                    ' A copy kept beside the attribute; the getter above does not read it.
                    voucherTypeText = value
                    Dim attributeName As String = SecondaryResource.GetString2(834572)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Voucher type has no empty check; the value goes to AttributeValue as given.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' PaymentMethod mirrors VoucherType: the setter accepts empty text and passes it on,
            ''' using resource 3308298 on both paths.
            ''' </summary>
            Public Property PaymentMethod As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3308298)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864716) <> 0, "", "")
                End Get
                Set(value As String)
                    paymentMethodText = value
                    Dim attributeName As String = SecondaryResource.GetString2(3308298)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Place is required on write only; the getter reads whatever text the root carries
            ''' under resource 700044.
            ''' </summary>
            Public Property Place As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(700044)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864720) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Place is required: empty input raises MessageBoxException and nothing is
                    ' written.
                    If value = "" Then
                        ' Thrown before the root is selected, so Me.Node keeps the node left by
                        ' the previous property call and no attribute changes.
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623187), CType(PrimaryResource.GetConstant(1864728), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(700044)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Seal uses resource 233993 on both paths; the getter applies no empty rule.
            ''' </summary>
            Public Property Seal As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(233993)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864732) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Seal, Certificate, Confirmation and Conditions skip empty values, so these
                    ' setters cannot clear them.
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(233993)
                        Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Certificate, resource 4623256, and CertificateNumber, resource 4623042, are separate
            ''' attributes. Writing one never touches the other.
            ''' </summary>
            Public Property Certificate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623256)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864740) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4623256)
                        Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Confirmation uses resource 69340, and its setter ignores empty input.
            ''' </summary>
            Public Property Confirmation As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(69340)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864748) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(69340)
                        Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Conditions uses resource 69388 with the same skip-on-empty setter as Seal.
            ''' </summary>
            Public Property Conditions As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(69388)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864756) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(69388)
                        Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' A written date reads back only if the text made with pattern 4623291, after the
            ''' Replace in the getter, is accepted by Evaluate with format 386341 and the two flags.
            ''' Changing either resource alone breaks the round trip.
            ''' </summary>
            Public Property IssueDate As DateTime
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(78385)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' The stored text first goes through Replace, then AppSettings.Evaluate turns
                    ' it into a DateTime using the given format string and two flags.
                    Return AppSettings.Evaluate(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864764) <> 0, "", "").Replace(SecondaryResource.GetString2(386338), SecondaryResource.GetString2(59914)), PrimaryResource.GetConstant(1864768) <> 0, PrimaryResource.GetConstant(1864772) <> 0, SecondaryResource.GetString2(386341))
                End Get
                Set(value As DateTime)
                    Dim attributeName As String = SecondaryResource.GetString2(78385)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Written with an explicit pattern from resource 4623291; PaymentDate below
                    ' uses CStr instead, so the two dates are stored differently.
                    AttributeValue(Me.Node, attributeName, value.ToString(SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Note uses resource 49364, the same id InvoiceComplement.Note uses on the complement
            ''' detail element. Each writes to its own element.
            ''' </summary>
            Public Property Note As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(49364)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864776) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Copied before the write, so the field already holds the new text if the
                    ' AttributeValue call that follows raises an exception.
                    noteText = value
                    Dim attributeName As String = SecondaryResource.GetString2(49364)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Note, Origin, Signature, Uuid, Reference and Status hand empty values on to
                    ' AttributeValue as well, unlike Seal or Conditions.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Origin uses resource 512197, accepts empty text and keeps a copy in originText.
            ''' </summary>
            Public Property Origin As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(512197)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864780) <> 0, "", "")
                End Get
                Set(value As String)
                    originText = value
                    Dim attributeName As String = SecondaryResource.GetString2(512197)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Signature, resource 4623330, has no empty check and no field copy; the setter goes
            ''' straight to the root.
            ''' </summary>
            Public Property Signature As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623330)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864784) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623330)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' This Uuid is resource 4623351 on the root. StampInfo.Uuid uses a different resource,
            ''' 386182, on the stamp element.
            ''' </summary>
            Public Property Uuid As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623351)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864788) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623351)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Reference here is resource 4623382 on the root; LocationDetails.Reference uses
            ''' 4624183 on its own element.
            ''' </summary>
            Public Property Reference As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623382)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864792) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623382)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Example: on one machine, a value set to midnight is stored as the date alone and
            ''' CDate reads that text back as midnight of the same day. A document written under
            ''' other regional settings may not parse at all.
            ''' </summary>
            Public Property PaymentDate As DateTime
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623423)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' CDate parses by regional settings and throws InvalidCastException on empty
                    ' text; there is no fallback here as there is in ExchangeRate.
                    Return CDate(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864796) <> 0, "", ""))
                End Get
                Set(value As DateTime)
                    Dim attributeName As String = SecondaryResource.GetString2(4623423)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' CStr on a DateTime follows regional settings and leaves out the time when it
                    ' is midnight, so the stored text can vary between machines.
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Status, resource 4623464, accepts any text on write, empty included.
            ''' </summary>
            Public Property Status As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623464)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864800) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623464)
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Issuer section. The constructor adds the issuer element under the root when absent, then
        ''' wraps its child elements in Details, Address and TaxRegime.
        ''' </summary>
        Public NotInheritable Class InvoiceParties
            Inherits ReportXmlInfo

            ''' <summary>
            ''' Registered per instance like InvoiceHeader's, with the same prefix resource 2953602
            ''' and CfdiNamespace.
            ''' </summary>
            Private namespaceManager As XmlNamespaceManager
            ''' <summary>
            ''' The same resource id as InvoiceHeader.rootPath, so both classes locate the root with
            ''' identical text.
            ''' </summary>
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' The constructor passes resource 4623541 again to the three child wrappers instead of
            ''' this field. Both come from one id, so the child paths begin with the same text as
            ''' issuerPath.
            ''' </summary>
            Private issuerPath As String = SecondaryResource.GetString2(4623541)
            ''' <summary>
            ''' Details, Address and TaxRegime are assigned once in the constructor, and each keeps
            ''' whatever its own constructor selected or set.
            ''' </summary>
            Friend Details As PartyDetails
            Friend Address As LocationDetails
            Friend TaxRegime As TaxRegimeDetails

            ''' <summary>
            ''' existing matters only when the issuer element is missing. With existing True nothing
            ''' is appended, and the child wrappers below then look up their elements under an
            ''' issuer path that finds nothing.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, Optional existing As Boolean = False)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The root must already exist, as InvoiceHeader builds it: otherwise
                ' SelectSingleNode returns Nothing and the AppendChild below raises
                ' NullReferenceException.
                If Me.Document.SelectSingleNode(issuerPath, namespaceManager) Is Nothing AndAlso Not existing Then
                    ' Me.Node points at the root only on this branch; otherwise it keeps its
                    ' base-class value until the first property call.
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' Built with the root's prefix resource 386329 and CfdiNamespace, so the
                    ' issuer lands in the same namespace as the root it is appended to.
                    Me.Node.AppendChild(Me.Document.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1517345), CfdiNamespace))
                End If
                ' These come after the issuer element may have been appended, because each one
                ' selects its node once, in its own constructor.
                Details = New PartyDetails(Me.Document, SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(4623596))
                ' LocationDetails selects its node here and never again, so an address element
                ' added under the issuer afterwards is not seen by Address.
                Address = New LocationDetails(Me.Document, SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(4623627))
                ' TaxRegimeDetails sets its Exists flag from a constant when its element is
                ' absent, so TaxRegime.Exists reflects the lookup made at this moment.
                TaxRegime = New TaxRegimeDetails(Me.Document, SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(3303274))
                ' Replaces the Kind default set by PartyDetails with the issuer's constant, which
                ' changes which fields may stay empty.
                Details.Kind = CType(PrimaryResource.GetConstant(1864812), PartyDetails.PartyKind)
            End Sub

            ''' <summary>
            ''' Rfc uses resource 63210, the same id as InvoiceRecipient.Rfc, but on the issuer
            ''' element. Here empty text is written rather than skipped.
            ''' </summary>
            Public Property Rfc As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(63210)
                    ' Issuer properties select issuerPath again on every call and write empty
                    ' values too.
                    Me.Node = Me.Document.SelectSingleNode(issuerPath, namespaceManager)
                    ' Constant 1864804 supplies the Boolean; the issuer node was just selected, so
                    ' the value follows the current document.
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864804) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(63210)
                    Me.Node = Me.Document.SelectSingleNode(issuerPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Name uses resource 386772 on the issuer element and, unlike the recipient's Name,
            ''' accepts empty text.
            ''' </summary>
            Public Property Name As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386772)
                    Me.Node = Me.Document.SelectSingleNode(issuerPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864808) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386772)
                    Me.Node = Me.Document.SelectSingleNode(issuerPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Recipient section. Unlike InvoiceParties, the constructor never creates the recipient
        ''' element; it only looks it up.
        ''' </summary>
        Public NotInheritable Class InvoiceRecipient
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' The same resource 4623717 is passed to PartyDetails as basePath, so the recipient
            ''' wrapper and its details start from one path.
            ''' </summary>
            Private recipientPath As String = SecondaryResource.GetString2(4623717)
            Friend Details As PartyDetails

            ''' <summary>
            ''' Nothing is created here. With no recipient element, Rfc and Name pass Nothing to
            ''' AttributeValue and Details selects Nothing too.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, Optional existing As Boolean = False)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Selected once. Rfc and Name keep using this node, so a recipient element added
                ' after construction is not seen by them.
                Me.Node = Me.Document.SelectSingleNode(recipientPath, namespaceManager)
                ' PartyDetails makes its own lookup from basePath and nodeName; it does not
                ' receive the node selected just above.
                Details = New PartyDetails(Me.Document, SecondaryResource.GetString2(4623717), SecondaryResource.GetString2(731845))
                ' The recipient's Kind comes from its own constant and decides the empty-value
                ' rules in PartyDetails.
                Details.Kind = CType(PrimaryResource.GetConstant(1864836), PartyDetails.PartyKind)
            End Sub

            ''' <summary>
            ''' Rfc shares resource 63210 with the issuer's Rfc, but its setter skips empty text
            ''' where the issuer's writes it.
            ''' </summary>
            Public Property Rfc As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(63210)
                    ' No reselection: the node cached by the constructor is read, even if the
                    ' document has changed since.
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864816) <> 0, "", "")
                End Get
                Set(value As String)
                    ' An empty RFC is skipped and leaves the stored one in place.
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(63210)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Name shares resource 386772 with the issuer's Name, but here an empty name throws
            ''' instead of being written.
            ''' </summary>
            Public Property Name As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386772)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864824) <> 0, "", "")
                End Get
                Set(value As String)
                    ' A recipient name is required: empty input raises MessageBoxException and
                    ' writes nothing.
                    If value = "" Then
                        ' The icon comes from constant 1864832, cast to MessageBoxIcon without
                        ' validation.
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623648), CType(PrimaryResource.GetConstant(1864832), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(386772)
                    ' Written to the cached node without any lookup, so the empty check is the
                    ' only step between the call and the write.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps one child element below basePath. Kind decides whether last names and street may
        ''' be empty.
        ''' </summary>
        Public NotInheritable Class PartyDetails
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            ''' <summary>
            ''' A field initializer from constant 1864948, cast without validation. InvoiceParties
            ''' and InvoiceRecipient overwrite it right after construction, and the setters read it
            ''' on every call, so changing Kind later changes their empty-value rules at once.
            ''' </summary>
            Public Kind As PartyKind = CType(PrimaryResource.GetConstant(1864948), PartyKind)
            ''' <summary>
            ''' Starts empty and becomes basePath, separator and nodeName in the constructor. Every
            ''' property except Curp selects it again on each call.
            ''' </summary>
            Private nodePath As String = ""

            ''' <summary>
            ''' Example: with basePath P and nodeName N, nodePath becomes P, then the text of
            ''' resource 4624138, then N. Nothing checks that a node exists at the resulting path.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, basePath As String, nodeName As String)
                Me.Document = sourceDocument
                ' Assigned before the concatenation below, which appends to it in place.
                nodePath = basePath
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The path is basePath, then the separator from resource 4624138, then nodeName;
                ' the element is looked up once here.
                nodePath &= SecondaryResource.GetString2(4624138) & nodeName
                ' The only lookup Curp relies on; the other properties overwrite Me.Node with
                ' their own lookups.
                Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
            End Sub

            Public Property Curp As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(213291)
                    ' Curp uses the node cached by the constructor or by the last property call;
                    ' the other properties select nodePath again first.
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864840) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Curp is required: empty input raises MessageBoxException with the icon from
                    ' the constant.
                    If value = "" Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623776), CType(PrimaryResource.GetConstant(1864848), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(213291)
                    ' Curp writes to Me.Node without a lookup, so it uses whichever node the
                    ' constructor or the most recent property call left there.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' FirstName selects nodePath on each call and skips empty input on write, so it cannot
            ''' clear a stored first name.
            ''' </summary>
            Public Property FirstName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(1121408)
                    ' Reassigning Me.Node here also changes the node that a later Curp call will
                    ' read or write.
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864852) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(1121408)
                        Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Example: with Kind Individual, "Lopez" is written and empty text throws. With Kind
            ''' equal to constant 1864864 but not Individual, empty text returns without writing.
            ''' Any other Kind writes the empty text.
            ''' </summary>
            Public Property LastName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(8821)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864860) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String
                    ' Copied once, so every Case compares against one snapshot of the public Kind
                    ' field.
                    Dim currentKind As PartyKind = Kind
                    ' Individual requires a last name and throws on empty text. The second Case
                    ' skips an empty value without writing. Any other Kind writes the value, empty
                    ' included; Select Case stops at the first matching Case.
                    Select Case currentKind
                        Case PartyKind.Individual
                            If value = "" Then
                                Throw New Exception(SecondaryResource.GetString2(4623825))
                            End If
                        ' The Case value is a constant cast to PartyKind. If it equals
                        ' Individual's 0, the first Case always matches first and this branch is
                        ' never taken.
                        Case CType(PrimaryResource.GetConstant(1864864), PartyKind)
                            If value = "" Then
                                ' Exit Property leaves the setter before the name lookup and the
                                ' selection, so Me.Node keeps its previous value and no error is
                                ' raised.
                                Exit Property
                            End If
                    End Select
                    attributeName = SecondaryResource.GetString2(8821)
                    ' Selected only after the Kind checks pass, so a rejected value causes no
                    ' lookup.
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' SecondLastName reads resource 213735, the id LocationDetails.Municipality uses on
            ''' its own element.
            ''' </summary>
            Public Property SecondLastName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(213735)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864876) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String
                    Dim currentKind As PartyKind = Kind
                    ' Same Kind rule as LastName, with its own message.
                    Select Case currentKind
                        Case PartyKind.Individual
                            If value = "" Then
                                Throw New Exception(SecondaryResource.GetString2(4623900))
                            End If
                        ' Same constant-cast Case as in LastName but from constant 1864880, so the
                        ' two properties can skip empty text for different kinds.
                        Case CType(PrimaryResource.GetConstant(1864880), PartyKind)
                            If value = "" Then
                                Exit Property
                            End If
                    End Select
                    attributeName = SecondaryResource.GetString2(213735)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' TradeName uses resource 213338, the id LocationDetails.State also uses on its own
            ''' element.
            ''' </summary>
            Public Property TradeName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(213338)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864892) <> 0, "", "")
                End Get
                Set(value As String)
                    ' Trade name, email, phone and the two house numbers skip empty values and
                    ' never clear stored ones.
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(213338)
                        Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Email uses resource 4623981, which LocationDetails.Country also uses.
            ''' </summary>
            Public Property Email As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623981)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864900) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4623981)
                        Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Phone uses resource 4624002, which LocationDetails.Locality also uses.
            ''' </summary>
            Public Property Phone As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624002)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864908) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624002)
                        Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Street reads resource 213956 and follows the Kind rules, unlike
            ''' LocationDetails.Street, which skips empty text whatever the caller.
            ''' </summary>
            Public Property Street As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(213956)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864916) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String
                    Dim currentKind As PartyKind = Kind
                    ' Same Kind rule as LastName; an Individual must have a street.
                    Select Case currentKind
                        Case PartyKind.Individual
                            If value = "" Then
                                Throw New Exception(SecondaryResource.GetString2(4624023))
                            End If
                        ' The constant here is 1864920, separate from the ones in LastName and
                        ' SecondLastName.
                        Case CType(PrimaryResource.GetConstant(1864920), PartyKind)
                            If value = "" Then
                                Exit Property
                            End If
                    End Select
                    attributeName = SecondaryResource.GetString2(213956)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' ExteriorNumber uses resource 4624098, the id LocationDetails.Street uses on the
            ''' address element.
            ''' </summary>
            Public Property ExteriorNumber As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624098)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864932) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624098)
                        Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' InteriorNumber uses resource 4624117, the id LocationDetails.BuildingNumber uses.
            ''' </summary>
            Public Property InteriorNumber As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624117)
                    Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864940) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624117)
                        Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Only Individual is matched by name in the setters; other values reach them through
            ''' constants cast to PartyKind.
            ''' </summary>
            Public Enum PartyKind As Integer
                ''' <summary>
                ''' Renumbering changes which constants cast to PartyKind equal Individual, and with
                ''' it which setters throw on empty text.
                ''' </summary>
                Individual = 0
                ''' <summary>
                ''' Company is not named in any Case. A Kind of 1 takes the skip branch only when
                ''' the constant in that Case is also 1; otherwise empty text is written.
                ''' </summary>
                Company = 1
            End Enum
        End Class

        ''' <summary>
        ''' Address element below basePath. Every property uses the node selected once in the
        ''' constructor, so the element has to exist before this object is built.
        ''' </summary>
        Public NotInheritable Class LocationDetails
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            ''' <summary>
            ''' Built once in the constructor. Unlike PartyDetails, no property here selects it
            ''' again.
            ''' </summary>
            Private nodePath As String = ""

            ''' <summary>
            ''' Same path rule as PartyDetails: basePath, then separator resource 4624138, then
            ''' nodeName.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, basePath As String, nodeName As String)
                Me.Document = sourceDocument
                nodePath = basePath
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                nodePath &= SecondaryResource.GetString2(4624138) & nodeName
                ' The only lookup this class makes. If it returns Nothing, every property passes
                ' Nothing on to AttributeValue for the life of the object.
                Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
            End Sub

            ''' <summary>
            ''' ZipCode reads and writes resource 4624149 on the cached node.
            ''' </summary>
            Public Property ZipCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624149)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864952) <> 0, "", "")
                End Get
                Set(value As String)
                    ' The zip code is required. This throws a plain Exception, not
                    ' MessageBoxException, using message resource 4623776, the one Curp uses.
                    If value = "" Then
                        Throw New Exception(SecondaryResource.GetString2(4623776))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4624149)
                    ' Reached only with non-empty text, written to the node found at construction.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Neighborhood, resource 4624158, skips empty input, so it cannot clear a stored
            ''' value.
            ''' </summary>
            Public Property Neighborhood As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624158)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864960) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624158)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property City As String
                Get
                    ' Attribute-name resource 8821 is also used by PartyDetails.LastName; each
                    ' acts on its own element.
                    Dim attributeName As String = SecondaryResource.GetString2(8821)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864968) <> 0, "", "")
                End Get
                Set(value As String)
                    ' City, Municipality and Reference write even empty values; the other optional
                    ' fields skip them.
                    Dim attributeName As String = SecondaryResource.GetString2(8821)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Municipality writes empty text too, using resource 213735 on the address element.
            ''' </summary>
            Public Property Municipality As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(213735)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864972) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(213735)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' State, resource 213338, skips empty input.
            ''' </summary>
            Public Property State As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(213338)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864976) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(213338)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Country, resource 4623981, skips empty input.
            ''' </summary>
            Public Property Country As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623981)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864984) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4623981)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Locality, resource 4624002, skips empty input.
            ''' </summary>
            Public Property Locality As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624002)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1864992) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624002)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Reference, resource 4624183, writes whatever it receives, empty included.
            ''' </summary>
            Public Property Reference As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624183)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865000) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624183)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' This Street has no Kind rule; empty text is simply skipped, and it is stored under
            ''' resource 4624098.
            ''' </summary>
            Public Property Street As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624098)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865004) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624098)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' BuildingNumber, resource 4624117, skips empty input like the other optional address
            ''' fields.
            ''' </summary>
            Public Property BuildingNumber As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624117)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865012) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624117)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End If
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Tax-regime element below basePath, selected once in the constructor.
        ''' </summary>
        Public NotInheritable Class TaxRegimeDetails
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            ''' <summary>
            ''' Assembled from basePath, separator and nodeName exactly as in PartyDetails.
            ''' </summary>
            Private nodePath As String = ""

            Public Sub New(sourceDocument As XmlDocument, basePath As String, nodeName As String)
                Me.Document = sourceDocument
                nodePath = basePath
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                nodePath &= SecondaryResource.GetString2(4624138) & nodeName
                ' Looked up once; RegimeCode works on this node for the life of the object.
                Me.Node = Me.Document.SelectSingleNode(nodePath, namespaceManager)
                ' Exists is set only when the element is absent; otherwise it keeps whatever the
                ' base class holds.
                If Me.Node Is Nothing Then
                    ' The Boolean comes from constant 1865028 compared with zero; a present
                    ' element leaves Exists untouched.
                    Me.Exists = PrimaryResource.GetConstant(1865028) <> 0
                End If
            End Sub

            ''' <summary>
            ''' RegimeCode uses resource 4624194 on the cached node, with no empty check on read.
            ''' </summary>
            Public Property RegimeCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624194)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865020) <> 0, "", "")
                End Get
                Set(value As String)
                    ' The regime code is required, and the check runs before any write.
                    If value = "" Then
                        Throw New Exception(SecondaryResource.GetString2(4624209))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4624194)
                    ' Written only after the check, to the node found at construction.
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        Partial Public NotInheritable Class ConceptList
            Inherits ReportXmlInfo

            ''' <summary>
            ''' Concept list for the document; conceptsPath is looked up once in the constructor.
            ''' </summary>
            Private namespaceManager As XmlNamespaceManager
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' Resource 4624278, the same id ConceptItem holds in its conceptPath field.
            ''' </summary>
            Private conceptsPath As String = SecondaryResource.GetString2(4624278)
            Private conceptsNode As XmlNode
            ''' <summary>
            ''' Starts from constant 1865032 through a field initializer, before the constructor
            ''' body runs.
            ''' </summary>
            Friend ItemCount As Integer = PrimaryResource.GetConstant(1865032)

            ''' <summary>
            ''' Order matters: the list, the document, the manager and Me.Node are all set before
            ''' LoadConcepts can run.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument)
                ' The list is created before any loading, so Conceptos is never Nothing, even when
                ' LoadConcepts is not called.
                Me.Conceptos = New List(Of ConceptItem)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(sourceDocument.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Selected once; when the element is present, Exists keeps the value it already
                ' holds from ReportXmlInfo and that value decides whether loading happens.
                Me.Node = Me.Document.SelectSingleNode(conceptsPath, namespaceManager)
                ' Exists is set from a constant only when the concepts element is absent, and
                ' LoadConcepts runs only while Exists is true.
                If Me.Node Is Nothing Then
                    Me.Exists = PrimaryResource.GetConstant(1865036) <> 0
                End If
                If Me.Exists Then
                    ' Called last, after every field it could rely on has been assigned.
                    LoadConcepts()
                End If
            End Sub

            ''' <summary>
            ''' Has a public setter, so a caller can replace the list the constructor created.
            ''' </summary>
            Public Property Conceptos As List(Of ConceptItem)
        End Class

        ''' <summary>
        ''' One concept element. Properties act on NodoConcepto, the node passed in, never on a path
        ''' lookup, and the taxes object shares that node.
        ''' </summary>
        Public NotInheritable Class ConceptItem
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            ''' <summary>
            ''' Same resource id as ConceptList's conceptsPath.
            ''' </summary>
            Private conceptPath As String = SecondaryResource.GetString2(4624278)

            ''' <summary>
            ''' sourceNode is stored as it is; nothing checks that it is a concept element or that
            ''' it belongs to sourceDocument.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, sourceNode As XmlNode)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Every property below reads and writes this node directly, so the item stays tied
                ' to this element whatever else changes in the document.
                Me.NodoConcepto = sourceNode
                ' Built after NodoConcepto is assigned, because ConceptTaxes builds its transfer
                ' and withholding lists from that node straight away.
                Me.Impuestos = New ConceptTaxes(Me.Document, Me.NodoConcepto)
            End Sub

            ''' <summary>
            ''' Public setter: assigning another node redirects all property reads and writes, but
            ''' Impuestos keeps the node it was built from.
            ''' </summary>
            Public Property NodoConcepto As XmlNode

            ''' <summary>
            ''' Also public; replacing it swaps the taxes wrapper without touching NodoConcepto.
            ''' </summary>
            Public Property Impuestos As ConceptTaxes

            ''' <summary>
            ''' Description, resource 4624339, skips empty input on write, so it cannot clear a
            ''' stored description.
            ''' </summary>
            Public Property Description As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624339)
                    Return AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865040) <> 0, "", "")
                End Get
                Set(value As String)
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624339)
                        AttributeValue(Me.NodoConcepto, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Quantity is stored as CStr text. Example: 2.5 becomes "2.5" under a period
            ''' separator, and the getter converts that text with CDbl in the same culture.
            ''' </summary>
            Public Property Quantity As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(67510)
                    ' Quantity, UnitPrice, Amount and Discount pass a constant as the fifth
                    ' argument; CDbl still throws InvalidCastException if the text is not a number
                    ' in the current culture.
                    Return CDbl(AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865048) <> 0, "", PrimaryResource.GetConstant(1865052)))
                End Get
                Set(value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(67510)
                    ' Written unrounded, with every digit CStr produces.
                    AttributeValue(Me.NodoConcepto, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Unit passes constant 1865060 as the fifth argument on read, like the numeric
            ''' properties, and refuses empty text on write.
            ''' </summary>
            Public Property Unit As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(288372)
                    Return AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865056) <> 0, "", PrimaryResource.GetConstant(1865060))
                End Get
                Set(value As String)
                    ' The message placeholder is filled with the attribute name.
                    If value = "" Then
                        ' The message uses resource 288372 directly rather than attributeName,
                        ' which is resolved from the same id only after the check.
                        Throw New Exception(String.Format(SecondaryResource.GetString2(4624372), SecondaryResource.GetString2(288372)))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(288372)
                    AttributeValue(Me.NodoConcepto, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' ProductKey never writes empty text: empty input is replaced, not rejected.
            ''' </summary>
            Public Property ProductKey As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624457)
                    Return AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865068) <> 0, "", PrimaryResource.GetConstant(1865072))
                End Get
                Set(value As String)
                    ' An empty product key is replaced by a fixed resource value instead of being
                    ' rejected.
                    If value = "" Then
                        ' Reassigning the parameter lets both cases share the single write below.
                        value = SecondaryResource.GetString2(182154)
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4624457)
                    AttributeValue(Me.NodoConcepto, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' UnitPrice, resource 79381, round-trips through CStr and CDbl like Quantity.
            ''' </summary>
            Public Property UnitPrice As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(79381)
                    Return CDbl(AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865080) <> 0, "", PrimaryResource.GetConstant(1865084)))
                End Get
                Set(value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(79381)
                    AttributeValue(Me.NodoConcepto, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Amount, resource 1516271. Nothing ties it to Quantity times UnitPrice; each value is
            ''' written on its own.
            ''' </summary>
            Public Property Amount As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(1516271)
                    Return CDbl(AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865088) <> 0, "", PrimaryResource.GetConstant(1865092)))
                End Get
                Set(value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(1516271)
                    AttributeValue(Me.NodoConcepto, attributeName, CStr(value), "", "")
                End Set
            End Property

            Public Property Discount As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(174701)
                    ' Discount uses attribute-name resource 174701, the same id as
                    ' InvoiceHeader.Total, but on the concept element.
                    Return CDbl(AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865096) <> 0, "", PrimaryResource.GetConstant(1865100)))
                End Get
                Set(value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(174701)
                    ' Written as CStr text with no rounding, like the other amounts on the
                    ' concept.
                    AttributeValue(Me.NodoConcepto, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Identifier, resource 4624480, is read with no fallback argument.
            ''' </summary>
            Public Property Identifier As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624480)
                    Return AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865104) <> 0, "", "")
                End Get
                Set(value As String)
                    ' An empty identifier is skipped, so it cannot clear a stored one.
                    If value <> "" Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624480)
                        AttributeValue(Me.NodoConcepto, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Measure passes constant 1865116 as the fifth argument on read and writes empty text
            ''' unchanged.
            ''' </summary>
            Public Property Measure As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624507)
                    Return AttributeValue(Me.NodoConcepto, attributeName, PrimaryResource.GetConstant(1865112) <> 0, "", PrimaryResource.GetConstant(1865116))
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624507)
                    ' Measure writes the value even when it is empty.
                    AttributeValue(Me.NodoConcepto, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Each new instance appends a new child element to parentNode. Building two instances
            ''' adds two elements, and each instance acts only on the element it added.
            ''' </summary>
            Public NotInheritable Class ConceptIdentity
                Inherits ReportXmlInfo

                ''' <summary>
                ''' The element this instance appended; it is the only node the properties touch.
                ''' </summary>
                Private identityNode As XmlNode

                ''' <summary>
                ''' parentNode must be a node inside a document: OwnerDocument of an XmlDocument
                ''' itself is Nothing, so passing the document would fail at CreateElement below.
                ''' </summary>
                Public Sub New(parentNode As XmlNode)
                    Me.Document = parentNode.OwnerDocument
                    ' AppendChild returns the node it inserted, and that is what is kept. The
                    ' element carries prefix 386329 and CfdiNamespace, like the root.
                    identityNode = parentNode.AppendChild(Me.Document.CreateElement(SecondaryResource.GetString2(386329), SecondaryResource.GetString2(5297042), CfdiNamespace))
                End Sub

                ''' <summary>
                ''' Key, resource 5297016, is read and written with no check.
                ''' </summary>
                Public Property Key As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297016)
                        Return AttributeValue(identityNode, attributeName, PrimaryResource.GetConstant(1962136) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297016)
                        AttributeValue(identityNode, attributeName, value, "", "")
                    End Set
                End Property

                ''' <summary>
                ''' Date is in brackets because it is a Visual Basic keyword.
                ''' </summary>
                Public Property [Date] As DateTime
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(4629773)
                        Return CDate(AttributeValue(identityNode, attributeName, PrimaryResource.GetConstant(1962140) <> 0, "", ""))
                    End Get
                    Set(value As DateTime)
                        Dim attributeName As String = SecondaryResource.GetString2(4629773)
                        ' Written with pattern 391141 but read back through CDate, which parses by
                        ' regional settings; the pattern has to produce text CDate accepts for the
                        ' value to round-trip.
                        AttributeValue(identityNode, attributeName, value.ToString(SecondaryResource.GetString2(391141)), "", "")
                    End Set
                End Property

                ''' <summary>
                ''' This Kind is a plain string, unrelated to PartyDetails.PartyKind.
                ''' </summary>
                Public Property Kind As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297029)
                        Return AttributeValue(identityNode, attributeName, PrimaryResource.GetConstant(1962144) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297029)
                        AttributeValue(identityNode, attributeName, value, "", "")
                    End Set
                End Property
            End Class

            ''' <summary>
            ''' Holds the transfer and withholding lists for one product node; both lists load when
            ''' this object is built.
            ''' </summary>
            Public NotInheritable Class ConceptTaxes
                Inherits ReportXmlInfo

                Private namespaceManager As XmlNamespaceManager

                ''' <summary>
                ''' sourceNode is the concept element; both tax lists receive it as their product
                ''' node.
                ''' </summary>
                Public Sub New(sourceDocument As XmlDocument, sourceNode As XmlNode)
                    Me.Document = sourceDocument
                    namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                    namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                    Me.NodoProducto = sourceNode
                    ' Both lists take NodoProducto, so it is assigned first.
                    Me.Traslados = New TransferTaxList(Me.Document, Me.NodoProducto)
                    Me.Retenciones = New WithholdingList(Me.Document, Me.NodoProducto)
                End Sub

                Public Property Traslados As TransferTaxList

                Public Property Retenciones As WithholdingList

                ''' <summary>
                ''' Not assigned by this constructor.
                ''' </summary>
                Public Property NodoCLS As XmlNode

                ''' <summary>
                ''' Holds the concept node the lists were built from; reassigning it later does not
                ''' rebuild Traslados or Retenciones.
                ''' </summary>
                Public Property NodoProducto As XmlNode

                Partial Public NotInheritable Class TransferTaxList
                    Inherits ReportXmlInfo

                    Private namespaceManager As XmlNamespaceManager

                    ''' <summary>
                    ''' Order: list first, then document and manager, then NodoProducto, then
                    ''' LoadTransfers.
                    ''' </summary>
                    Public Sub New(sourceDocument As XmlDocument, sourceNode As XmlNode)
                        ' Created before LoadTransfers is called, so Traslados is never Nothing.
                        Me.Traslados = New List(Of TransferTax)
                        Me.Document = sourceDocument
                        namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                        namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        Me.NodoProducto = sourceNode
                        ' Called last, after the namespace prefix and NodoProducto are in place.
                        LoadTransfers()
                    End Sub

                    ''' <summary>
                    ''' Not assigned by this constructor.
                    ''' </summary>
                    Public Property NodoCLS As XmlNode

                    Public Property NodoProducto As XmlNode

                    ''' <summary>
                    ''' Starts as the empty list created at the top of the constructor.
                    ''' </summary>
                    Public Property Traslados As List(Of TransferTax)

                    ''' <summary>
                    ''' One transfer tax. The constructor does not set NodoCLS; it has to be
                    ''' assigned before any property is used.
                    ''' </summary>
                    Public NotInheritable Class TransferTax
                        Inherits ReportXmlInfo

                        Private namespaceManager As XmlNamespaceManager

                        ''' <summary>
                        ''' Only the document and the manager are set; every property works on
                        ''' NodoCLS.
                        ''' </summary>
                        Public Sub New(sourceDocument As XmlDocument)
                            Me.Document = sourceDocument
                            namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                            namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        End Sub

                        ''' <summary>
                        ''' The node every property of this tax reads and writes. Until it is
                        ''' assigned, Nothing is passed to AttributeValue.
                        ''' </summary>
                        Public Property NodoCLS As XmlNode

                        ''' <summary>
                        ''' Base, resource 3928318, is stored as CStr text and read back with CDbl
                        ''' in the same culture.
                        ''' </summary>
                        Public Property Base As Double
                            Get
                                Dim attributeName As String = SecondaryResource.GetString2(3928318)
                                Return CDbl(AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962300) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim attributeName As String = SecondaryResource.GetString2(3928318)
                                AttributeValue(Me.NodoCLS, attributeName, CStr(value), "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Writing Rate stores the text of resource 320009, and reading that text
                        ''' back returns constant 1962320 cast to TransferFactorType. The value
                        ''' comes back as Rate only if that constant is 0; the same holds for Fee
                        ''' and Exempt with their constants.
                        ''' </summary>
                        Public Property FactorType As TransferFactorType
                            Get
                                Dim result As TransferFactorType
                                Dim attributeName As String = SecondaryResource.GetString2(3928327)
                                Dim text As String = AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962304) <> 0, "", "")
                                ' Option Compare Text makes these Case matches case-insensitive.
                                ' Any other text, empty included, maps to the fallback constant.
                                Select Case text
                                    Case SecondaryResource.GetString2(320009)
                                        result = CType(PrimaryResource.GetConstant(1962320), TransferFactorType)
                                    Case SecondaryResource.GetString2(1518485)
                                        result = CType(PrimaryResource.GetConstant(1962324), TransferFactorType)
                                    Case SecondaryResource.GetString2(1598803)
                                        result = CType(PrimaryResource.GetConstant(1962328), TransferFactorType)
                                    Case Else
                                        result = CType(PrimaryResource.GetConstant(1962332), TransferFactorType)
                                End Select
                                Return result
                            End Get
                            Set(value As TransferFactorType)
                                ' Starts empty, so a value matched by no Case still reaches the
                                ' write with defined text.
                                Dim text As String = ""
                                Dim attributeName As String
                                Dim selected As TransferFactorType = value
                                ' An enum value outside these three cases leaves text empty, and
                                ' the empty string is written.
                                Select Case selected
                                    ' Each Case maps a member to the resource the getter compares
                                    ' against, so getter and setter have to change together.
                                    Case TransferFactorType.Rate
                                        text = SecondaryResource.GetString2(320009)
                                    Case TransferFactorType.Fee
                                        text = SecondaryResource.GetString2(1518485)
                                    Case TransferFactorType.Exempt
                                        text = SecondaryResource.GetString2(1598803)
                                End Select
                                attributeName = SecondaryResource.GetString2(3928327)
                                AttributeValue(Me.NodoCLS, attributeName, text, "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Example: setting Ieps (2) writes resource 583001. Reading that text
                        ''' yields constant 1962356 cast to TransferTaxKind, which is Ieps only if
                        ''' that constant is 2.
                        ''' </summary>
                        Public Property TaxType As TransferTaxKind
                            Get
                                Dim result As TransferTaxKind
                                Dim attributeName As String = SecondaryResource.GetString2(5297787)
                                Dim text As String = AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962336) <> 0, "", "")
                                ' Same case-insensitive mapping for the tax code; unknown codes
                                ' map to the fallback constant.
                                Select Case text
                                    Case SecondaryResource.GetString2(5297808)
                                        result = CType(PrimaryResource.GetConstant(1962352), TransferTaxKind)
                                    Case SecondaryResource.GetString2(583001)
                                        result = CType(PrimaryResource.GetConstant(1962356), TransferTaxKind)
                                    Case SecondaryResource.GetString2(52032)
                                        result = CType(PrimaryResource.GetConstant(1962360), TransferTaxKind)
                                    Case Else
                                        result = CType(PrimaryResource.GetConstant(1962364), TransferTaxKind)
                                End Select
                                Return result
                            End Get
                            Set(value As TransferTaxKind)
                                Dim text As String = ""
                                Dim attributeName As String
                                Dim selected As TransferTaxKind = value
                                ' A TransferTaxKind outside these three writes empty text.
                                Select Case selected
                                    Case TransferTaxKind.Isr
                                        text = SecondaryResource.GetString2(5297808)
                                    Case TransferTaxKind.Ieps
                                        text = SecondaryResource.GetString2(583001)
                                    Case TransferTaxKind.Iva
                                        text = SecondaryResource.GetString2(52032)
                                End Select
                                attributeName = SecondaryResource.GetString2(5297787)
                                AttributeValue(Me.NodoCLS, attributeName, text, "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Rate, resource 4624714, is stored as CStr text and read through CDbl
                        ''' with fallback constant 1962372.
                        ''' </summary>
                        Public Property Rate As Double
                            Get
                                Dim attributeName As String = SecondaryResource.GetString2(4624714)
                                ' Rate and Amount pass a fallback constant as the fifth argument;
                                ' Base does not.
                                Return CDbl(AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962368) <> 0, "", PrimaryResource.GetConstant(1962372)))
                            End Get
                            Set(value As Double)
                                Dim attributeName As String = SecondaryResource.GetString2(4624714)
                                AttributeValue(Me.NodoCLS, attributeName, CStr(value), "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Amount, resource 67510, follows the same pattern as Rate with fallback
                        ''' constant 1962380.
                        ''' </summary>
                        Public Property Amount As Double
                            Get
                                Dim attributeName As String = SecondaryResource.GetString2(67510)
                                Return CDbl(AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962376) <> 0, "", PrimaryResource.GetConstant(1962380)))
                            End Get
                            Set(value As Double)
                                Dim attributeName As String = SecondaryResource.GetString2(67510)
                                AttributeValue(Me.NodoCLS, attributeName, CStr(value), "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Getters return constants cast to this enum rather than these members; a
                        ''' constant other than 0, 1 or 2 yields a value with no name.
                        ''' </summary>
                        Public Enum TransferFactorType As Integer
                            ''' <summary>
                            ''' The setter matches these members by name while the getter returns
                            ''' cast constants, so renumbering here affects only the getter's round
                            ''' trip.
                            ''' </summary>
                            Rate = 0
                            Fee = 1
                            Exempt = 2
                        End Enum

                        ''' <summary>
                        ''' Iva is 0 although the setter tests Isr first; the Case order has no
                        ''' effect, since each member matches only its own Case.
                        ''' </summary>
                        Public Enum TransferTaxKind As Integer
                            Iva = 0
                            Isr = 1
                            Ieps = 2
                        End Enum
                    End Class
                End Class

                Partial Public NotInheritable Class WithholdingList
                    Inherits ReportXmlInfo

                    Private namespaceManager As XmlNamespaceManager

                    ''' <summary>
                    ''' Mirrors TransferTaxList for withholdings on the same product node.
                    ''' </summary>
                    Public Sub New(sourceDocument As XmlDocument, sourceNode As XmlNode)
                        ' Created before anything else, so Retenciones is never Nothing, whatever
                        ' LoadWithholdings finds.
                        Me.Retenciones = New List(Of WithholdingTax)
                        Me.Document = sourceDocument
                        namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                        ' Assigned before the prefix is registered; both are in place before
                        ' LoadWithholdings runs.
                        Me.NodoProducto = sourceNode
                        ' The prefix is registered before LoadWithholdings, which is called last.
                        namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        LoadWithholdings()
                    End Sub

                    ''' <summary>
                    ''' Not assigned by this constructor.
                    ''' </summary>
                    Public Property NodoCLS As XmlNode

                    Public Property NodoProducto As XmlNode

                    ''' <summary>
                    ''' Starts as the empty list created at the top of the constructor.
                    ''' </summary>
                    Public Property Retenciones As List(Of WithholdingTax)

                    ''' <summary>
                    ''' Mirror of TransferTax with the same attribute names and codes; NodoCLS must
                    ''' be set before use.
                    ''' </summary>
                    Public NotInheritable Class WithholdingTax
                        Inherits ReportXmlInfo

                        Private namespaceManager As XmlNamespaceManager

                        ''' <summary>
                        ''' Same setup as TransferTax: only the document and the manager are set
                        ''' here.
                        ''' </summary>
                        Public Sub New(sourceDocument As XmlDocument)
                            Me.Document = sourceDocument
                            namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                            ' Registers the prefix before the first property call; the
                            ' WithholdingTax objects that fill Retenciones each build their own
                            ' manager.
                            namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                        End Sub

                        ''' <summary>
                        ''' Nothing until assigned; every property below uses it.
                        ''' </summary>
                        Public Property NodoCLS As XmlNode

                        ''' <summary>
                        ''' Base, resource 3928318, matches TransferTax.Base and also has no
                        ''' fallback argument.
                        ''' </summary>
                        Public Property Base As Double
                            Get
                                Dim attributeName As String = SecondaryResource.GetString2(3928318)
                                Return CDbl(AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962384) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim attributeName As String = SecondaryResource.GetString2(3928318)
                                AttributeValue(Me.NodoCLS, attributeName, CStr(value), "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Same text mapping as TransferTax.FactorType, with its own result
                        ''' constants, 1962404 to 1962416.
                        ''' </summary>
                        Public Property FactorType As WithholdingFactorType
                            Get
                                Dim result As WithholdingFactorType
                                Dim attributeName As String = SecondaryResource.GetString2(3928327)
                                Dim text As String = AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962388) <> 0, "", "")
                                ' Case-insensitive under Option Compare Text; unknown text maps to
                                ' the fallback constant.
                                Select Case text
                                    Case SecondaryResource.GetString2(320009)
                                        result = CType(PrimaryResource.GetConstant(1962404), WithholdingFactorType)
                                    Case SecondaryResource.GetString2(1518485)
                                        result = CType(PrimaryResource.GetConstant(1962408), WithholdingFactorType)
                                    Case SecondaryResource.GetString2(1598803)
                                        result = CType(PrimaryResource.GetConstant(1962412), WithholdingFactorType)
                                    Case Else
                                        result = CType(PrimaryResource.GetConstant(1962416), WithholdingFactorType)
                                End Select
                                Return result
                            End Get
                            Set(value As WithholdingFactorType)
                                ' Empty default, written as it is when no Case matches.
                                Dim text As String = ""
                                Dim attributeName As String
                                Dim selected As WithholdingFactorType = value
                                ' An unlisted WithholdingFactorType writes empty text.
                                Select Case selected
                                    Case WithholdingFactorType.Rate
                                        text = SecondaryResource.GetString2(320009)
                                    Case WithholdingFactorType.Fee
                                        text = SecondaryResource.GetString2(1518485)
                                    Case WithholdingFactorType.Exempt
                                        text = SecondaryResource.GetString2(1598803)
                                End Select
                                attributeName = SecondaryResource.GetString2(3928327)
                                AttributeValue(Me.NodoCLS, attributeName, text, "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Codes 5297808, 583001 and 52032 map to constants 1962436, 1962440 and
                        ''' 1962444, and any other text maps to 1962448.
                        ''' </summary>
                        Public Property TaxType As WithholdingTaxKind
                            Get
                                Dim result As WithholdingTaxKind
                                Dim attributeName As String = SecondaryResource.GetString2(5297787)
                                Dim text As String = AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962420) <> 0, "", "")
                                ' Under Option Compare Text these matches ignore case, so stored
                                ' text that differs only in case maps to the same member.
                                Select Case text
                                    Case SecondaryResource.GetString2(5297808)
                                        result = CType(PrimaryResource.GetConstant(1962436), WithholdingTaxKind)
                                    Case SecondaryResource.GetString2(583001)
                                        result = CType(PrimaryResource.GetConstant(1962440), WithholdingTaxKind)
                                    Case SecondaryResource.GetString2(52032)
                                        result = CType(PrimaryResource.GetConstant(1962444), WithholdingTaxKind)
                                    Case Else
                                        result = CType(PrimaryResource.GetConstant(1962448), WithholdingTaxKind)
                                End Select
                                Return result
                            End Get
                            Set(value As WithholdingTaxKind)
                                ' Empty default for values outside the three members.
                                Dim text As String = ""
                                Dim attributeName As String
                                Dim selected As WithholdingTaxKind = value
                                Select Case selected
                                    Case WithholdingTaxKind.Isr
                                        text = SecondaryResource.GetString2(5297808)
                                    Case WithholdingTaxKind.Ieps
                                        text = SecondaryResource.GetString2(583001)
                                    Case WithholdingTaxKind.Iva
                                        text = SecondaryResource.GetString2(52032)
                                End Select
                                attributeName = SecondaryResource.GetString2(5297787)
                                AttributeValue(Me.NodoCLS, attributeName, text, "", "")
                            End Set
                        End Property

                        Public Property Rate As Double
                            Get
                                Dim attributeName As String = SecondaryResource.GetString2(4624714)
                                ' Unlike TransferTax.Rate, no fallback is passed, so CDbl gets
                                ' whatever AttributeValue returns and throws InvalidCastException
                                ' on empty text.
                                Return CDbl(AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962452) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim attributeName As String = SecondaryResource.GetString2(4624714)
                                AttributeValue(Me.NodoCLS, attributeName, CStr(value), "", "")
                            End Set
                        End Property

                        Public Property Amount As Double
                            Get
                                Dim attributeName As String = SecondaryResource.GetString2(67510)
                                ' Same as Rate: no fallback argument, so an empty amount makes
                                ' CDbl throw.
                                Return CDbl(AttributeValue(Me.NodoCLS, attributeName, PrimaryResource.GetConstant(1962456) <> 0, "", ""))
                            End Get
                            Set(value As Double)
                                Dim attributeName As String = SecondaryResource.GetString2(67510)
                                AttributeValue(Me.NodoCLS, attributeName, CStr(value), "", "")
                            End Set
                        End Property

                        ''' <summary>
                        ''' Same numbering as TransferFactorType; the setter matches by member name,
                        ''' the getter by cast constants.
                        ''' </summary>
                        Public Enum WithholdingFactorType As Integer
                            Rate = 0
                            Fee = 1
                            Exempt = 2
                        End Enum

                        ''' <summary>
                        ''' Same numbering as TransferTaxKind; the getter's constants have to be 0,
                        ''' 1 or 2 to name a member.
                        ''' </summary>
                        Public Enum WithholdingTaxKind As Integer
                            Iva = 0
                            Isr = 1
                            Ieps = 2
                        End Enum
                    End Class
                End Class
            End Class
        End Class

        ''' <summary>
        ''' Taxes at document level. The taxes node is selected once here, and Summary and Footer
        ''' use it.
        ''' </summary>
        Public NotInheritable Class InvoiceTaxes
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' Resource 4624624, which TransferList and WithholdingTaxes also use as the base of
            ''' their own paths.
            ''' </summary>
            Private taxesPath As String = SecondaryResource.GetString2(4624624)
            ''' <summary>
            ''' transfersValue and withholdingsValue stay Nothing until their property is first
            ''' read, and are then built once.
            ''' </summary>
            Private transfersValue As TransferList
            Private withholdingsValue As WithholdingTaxes

            ''' <summary>
            ''' Only the taxes node is looked up here; the two lists wait for their properties.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Selected once; Summary and Footer keep using it even if a taxes element is added
                ' later.
                Me.Node = Me.Document.SelectSingleNode(taxesPath, namespaceManager)
            End Sub

            Public ReadOnly Property Transfers As TransferList
                Get
                    ' Created on first access and then cached, so the list reflects the document
                    ' at that moment; later changes to the XML are not read again.
                    If transfersValue Is Nothing Then
                        ' TransferList reads the document in its own constructor, so that work
                        ' happens on this first access.
                        transfersValue = New TransferList(Me.Document)
                    End If
                    Return transfersValue
                End Get
            End Property

            Public ReadOnly Property Withholdings As WithholdingTaxes
                Get
                    If withholdingsValue Is Nothing Then
                        ' Same caching as Transfers; the create flag comes from a constant.
                        withholdingsValue = New WithholdingTaxes(Me.Document, PrimaryResource.GetConstant(1865120) <> 0)
                    End If
                    Return withholdingsValue
                End Get
            End Property

            ''' <summary>
            ''' Summary, resource 4624526, on the cached taxes node.
            ''' </summary>
            Public Property Summary As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624526)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865124) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624526)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Footer, resource 4624577, on the same cached node as Summary.
            ''' </summary>
            Public Property Footer As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624577)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865128) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624577)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Both paths start from the taxes path; transfersPath gets suffix 4624685 in the
        ''' constructor.
        ''' </summary>
        Public NotInheritable Class TransferList
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private taxesPath As String = SecondaryResource.GetString2(4624624)
            ''' <summary>
            ''' taxesPath and transfersPath start from one resource; only transfersPath is extended.
            ''' </summary>
            Private transfersPath As String = SecondaryResource.GetString2(4624624)

            Public Sub New(sourceDocument As XmlDocument)
                ' Created first so Traslados exists before ReadTransfers runs.
                Me.Traslados = New List(Of TransferEntry)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The suffix is appended before ReadTransfers is called.
                transfersPath &= SecondaryResource.GetString2(4624685)
                ReadTransfers()
            End Sub

            ''' <summary>
            ''' Has a public setter, so a caller can replace the list after loading.
            ''' </summary>
            Public Property Traslados As List(Of TransferEntry)
        End Class

        ''' <summary>
        ''' One transfer entry. Me.Node is the node passed in and may be Nothing.
        ''' </summary>
        Public NotInheritable Class TransferEntry
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private entryName As String = SecondaryResource.GetString2(4624735)
            ''' <summary>
            ''' entryName and entryPath start equal; only entryPath gets a suffix.
            ''' </summary>
            Private entryPath As String = SecondaryResource.GetString2(4624735)

            ''' <summary>
            ''' sourceNode is optional. Nothing is allowed, and only the Amount setter fills it in.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, Optional sourceNode As XmlNode = Nothing)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' entryPath is resource 4624735 plus suffix 4624824; only the Amount setter uses
                ' it.
                entryPath &= SecondaryResource.GetString2(4624824)
                ' Stored as given. The getters and the Rate and FactorType setters use it without
                ' any lookup.
                Me.Node = sourceNode
            End Sub

            ''' <summary>
            ''' Example: empty amount text returns GetNumber(1865140); text CDbl accepts in the
            ''' current culture returns its number.
            ''' </summary>
            Public Property Amount As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(67510)
                    ' Reads Me.Node as it stands; an entry built without a node reads from Nothing
                    ' until the Amount setter has run.
                    Dim text As String = AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865132) <> 0, "", "")
                    ' Empty text returns the GetNumber fallback instead of reaching CDbl.
                    If text = "" Then
                        result = PrimaryResource.GetNumber(1865140)
                    Else
                        ' Raises InvalidCastException for non-empty text that is not a number in
                        ' the current culture.
                        result = CDbl(text)
                    End If
                    Return result
                End Get
                Set(value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(67510)
                    ' Unlike the getter, the setter selects Me.Node from entryPath when no node
                    ' was passed in. SelectSingleNode returns the first match in the document, so
                    ' the write then lands there, and later Rate and FactorType calls use that node.
                    If Me.Node Is Nothing Then
                        Me.Node = Me.Document.SelectSingleNode(entryPath, namespaceManager)
                    End If
                    ' After the lookup above, Me.Node can still be Nothing when entryPath matches
                    ' nothing; it is passed on as it is.
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Rate here is text, not a Double as in TransferTax.Rate, though both use attribute
            ''' resource 4624714.
            ''' </summary>
            Public Property Rate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624714)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865148) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624714)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' FactorType is plain text here, with no mapping to an enum as in TransferTax.
            ''' </summary>
            Public Property FactorType As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3928327)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865152) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(3928327)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Withholdings at document level; withholdingsPath is the taxes path plus suffix 4624976.
        ''' </summary>
        Public NotInheritable Class WithholdingTaxes
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private taxesPath As String = SecondaryResource.GetString2(4624624)
            ''' <summary>
            ''' Extended with suffix 4624976 in the constructor; taxesPath stays as read.
            ''' </summary>
            Private withholdingsPath As String = SecondaryResource.GetString2(4624624)

            Public Sub New(sourceDocument As XmlDocument, Optional create As Boolean = False)
                ' Created before ReadWithholdings is called, so Retenciones is never Nothing.
                Me.Retenciones = New List(Of WithholdingEntry)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Appended before ReadWithholdings, which runs last.
                withholdingsPath &= SecondaryResource.GetString2(4624976)
                ReadWithholdings()
            End Sub

            ''' <summary>
            ''' Starts as the empty list created at the top of the constructor.
            ''' </summary>
            Public Property Retenciones As List(Of WithholdingEntry)

            ''' <summary>
            ''' Not cached: each read selects, filters and sums again, so the work grows with the
            ''' number of child nodes.
            ''' </summary>
            Public ReadOnly Property TotalWithheld As Double
                Get
                    ' Selected again on every read, so the total follows the current document.
                    Me.Node = Me.Document.SelectSingleNode(withholdingsPath, namespaceManager)
                    ' total is reset from GetNumber before the loop, and result is assigned on
                    ' both branches.
                    Dim result, total As Double
                    ' With no withholdings node, AppSettings.Evaluate is called with message-box
                    ' buttons and an icon, and the fallback number is returned.
                    If Me.Node Is Nothing Then
                        ' Evaluate receives the path text and cast constants for buttons and icon;
                        ' its return value is not used here.
                        AppSettings.Evaluate(withholdingsPath, CType(PrimaryResource.GetConstant(1865156), MessageBoxButtons), CType(PrimaryResource.GetConstant(1865160), MessageBoxIcon))
                        ' The fallback from GetNumber(1865164) is what callers get when the
                        ' withholdings node is absent.
                        result = PrimaryResource.GetNumber(1865164)
                    Else
                        ' The starting value comes from GetNumber(1865172), not from a literal
                        ' zero.
                        total = PrimaryResource.GetNumber(1865172)
                        ' Sums only children whose attribute 4624944 equals the text of resource
                        ' 68380; under Option Compare Text that match ignores case. Example:
                        ' matching amounts of 160 and 40 add 200 to the starting value from
                        ' GetNumber.
                        For Each child As XmlNode In Me.Node.ChildNodes
                            ' Children whose attribute text differs are passed over, so only
                            ' matching entries reach the sum.
                            If AttributeValue(child, SecondaryResource.GetString2(4624944), PrimaryResource.GetConstant(1865180) <> 0, "", "") = SecondaryResource.GetString2(68380) Then
                                ' Each amount text is converted by AppSettings.Evaluate with a
                                ' constant and a format before it is added.
                                total = CDbl(total + AppSettings.Evaluate(AttributeValue(child, SecondaryResource.GetString2(4624961), PrimaryResource.GetConstant(1865188) <> 0, "", ""), PrimaryResource.GetConstant(1865192), SecondaryResource.GetString2(363259)))
                            End If
                        Next
                        ' Assigned only on the branch that found the node.
                        result = total
                    End If
                    Return result
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Mirror of TransferEntry, except that the Amount setter writes to the node passed in
        ''' instead of selecting again.
        ''' </summary>
        Public NotInheritable Class WithholdingEntry
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private entryName As String = SecondaryResource.GetString2(4624851)
            ''' <summary>
            ''' entryName and entryPath both start from resource 4624851; entryPath gets suffix
            ''' 4625009 in the constructor.
            ''' </summary>
            Private entryPath As String = SecondaryResource.GetString2(4624851)

            ''' <summary>
            ''' sourceNode may be Nothing, and unlike TransferEntry no member here looks a node up
            ''' to replace it.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument, Optional sourceNode As XmlNode = Nothing)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                entryPath &= SecondaryResource.GetString2(4625009)
                Me.Node = sourceNode
            End Sub

            Public Property Amount As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(67510)
                    ' Constant 1865196 gives the Boolean; empty text goes to the fallback below.
                    Dim text As String = AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865196) <> 0, "", "")
                    ' Empty text returns the GetNumber fallback.
                    If text = "" Then
                        ' GetNumber(1865204) is this entry's own default, separate from
                        ' TransferEntry's.
                        result = PrimaryResource.GetNumber(1865204)
                    Else
                        result = CDbl(text)
                    End If
                    Return result
                End Get
                Set(value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(67510)
                    ' Written to Me.Node as passed in; no lookup happens when it is Nothing.
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' FactorType is plain text, resource 3928327, on the same node as Amount.
            ''' </summary>
            Public Property FactorType As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3928327)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865212) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(3928327)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Complement section. A second prefix is bound to ComplementNamespace for the detail path, and
        ''' Export is built whether or not the complement exists.
        ''' </summary>
        Public NotInheritable Class InvoiceComplement
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' complementPath locates the complement element for the Exists check; the properties
            ''' use detailPath instead.
            ''' </summary>
            Private complementPath As String = SecondaryResource.GetString2(4625184)
            Private detailPath As String = SecondaryResource.GetString2(2954310)
            Friend DetailNode As XmlNode
            Friend Export As ExportDetails

            Public Sub New(sourceDocument As XmlDocument, Optional create As Boolean = True)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Second prefix, resource 386032, bound to ComplementNamespace. StampInfo creates
                ' its element with the same prefix resource but with CfdiNamespace.
                namespaceManager.AddNamespace(SecondaryResource.GetString2(386032), ComplementNamespace)
                ' Me.Node starts as the complement element, but the first property call replaces
                ' it with the detail element.
                Me.Node = Me.Document.SelectSingleNode(complementPath, namespaceManager)
                ' Exists is set only when the complement element is absent.
                If Me.Node Is Nothing Then
                    Me.Exists = PrimaryResource.GetConstant(1865248) <> 0
                End If
                ' Cached once; the properties below select detailPath again on each call instead
                ' of using DetailNode.
                DetailNode = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                ' ExportDetails registers its own prefixes and looks up the export element itself;
                ' it receives no node from here.
                Export = New ExportDetails(Me.Document)
            End Sub

            ''' <summary>
            ''' Version, resource 2955337, is read and written on the detail element.
            ''' </summary>
            Public Property Version As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(2955337)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865216) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(2955337)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Identifier uses resource 70519, which StampInfo.SatCertificate also uses on the
            ''' stamp element.
            ''' </summary>
            Public Property Identifier As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    ' Identifier is the only getter here that passes a non-empty fourth argument,
                    ' resource 4625038.
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865220) <> 0, SecondaryResource.GetString2(4625038), "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Year is kept as text; there is no numeric conversion in either direction.
            ''' </summary>
            Public Property Year As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(2955354)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865224) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(2955354)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Note shares resource 49364 with InvoiceHeader.Note but acts on the detail element.
            ''' </summary>
            Public Property Note As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(49364)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865228) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(49364)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Sequence, resource 834595, is text as well and accepts empty input.
            ''' </summary>
            Public Property Sequence As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(834595)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865232) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(834595)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Timestamp uses resource 386088, the id StampInfo.StampDate uses. Here it is read
            ''' through Evaluate, there through CDate.
            ''' </summary>
            Public Property Timestamp As DateTime
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    ' Same Replace-then-Evaluate parsing as InvoiceHeader.IssueDate.
                    Return AppSettings.Evaluate(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865236) <> 0, "", "").Replace(SecondaryResource.GetString2(386338), SecondaryResource.GetString2(59914)), PrimaryResource.GetConstant(1865240) <> 0, PrimaryResource.GetConstant(1865244) <> 0, SecondaryResource.GetString2(386341))
                End Get
                Set(value As DateTime)
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    Me.Node = Me.Document.SelectSingleNode(detailPath, namespaceManager)
                    ' Written with the same pattern as IssueDate, so both dates go through the
                    ' same parsing path when read.
                    AttributeValue(Me.Node, attributeName, value.ToString(SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Stamp section. The constructor appends the stamp element under the root when absent, so
        ''' the root has to exist first or AppendChild raises NullReferenceException.
        ''' </summary>
        Public NotInheritable Class StampInfo
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' Resource 4625249, selected again on every property call.
            ''' </summary>
            Private stampPath As String = SecondaryResource.GetString2(4625249)

            ''' <summary>
            ''' There is no existing parameter here: the stamp element is appended whenever the
            ''' lookup fails.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The lookup and the append act on the document itself, so two StampInfo objects
                ' on one document share the element once one of them finds it.
                If Me.Document.SelectSingleNode(stampPath, namespaceManager) Is Nothing Then
                    ' Me.Node is the root only on this branch; properties replace it with the
                    ' stamp element.
                    Me.Node = Me.Document.SelectSingleNode(rootPath, namespaceManager)
                    ' The new element takes prefix 386032 but CfdiNamespace as its URI; this
                    ' manager registers only prefix 2953602.
                    Me.Node.AppendChild(Me.Document.CreateElement(SecondaryResource.GetString2(386032), SecondaryResource.GetString2(4625316), CfdiNamespace))
                End If
            End Sub

            ''' <summary>
            ''' Uuid, resource 386182; ExportDetails.Code uses the same id on the export element.
            ''' </summary>
            Public Property Uuid As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    ' Each stamp property selects stampPath again, so a stamp element added later
                    ' is still found.
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865252) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' SatCertificate, resource 70519, with no check on either path.
            ''' </summary>
            Public Property SatCertificate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865256) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            Public Property StampDate As DateTime
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    ' Written with pattern 4623291 but read through CDate, which relies on
                    ' regional settings; empty text throws InvalidCastException.
                    Return CDate(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865260) <> 0, "", ""))
                End Get
                Set(value As DateTime)
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    ' Same pattern resource as InvoiceHeader.IssueDate and
                    ' InvoiceComplement.Timestamp, but this getter parses with CDate rather than
                    ' Evaluate.
                    AttributeValue(Me.Node, attributeName, value.ToString(SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property

            ''' <summary>
            ''' SatSeal, resource 386148, is plain text.
            ''' </summary>
            Public Property SatSeal As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386148)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865264) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386148)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' OriginalChain, resource 386115, is plain text and accepts empty input.
            ''' </summary>
            Public Property OriginalChain As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386115)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865268) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386115)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' CfdiSeal, resource 386165, read and written on the stamp element.
            ''' </summary>
            Public Property CfdiSeal As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386165)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865272) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386165)
                    Me.Node = Me.Document.SelectSingleNode(stampPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Export data below the complement. Prefix 4625528 is bound to Setting12 for exportPath.
        ''' </summary>
        Public NotInheritable Class ExportDetails
            Inherits ReportXmlInfo

            Private namespaceManager As XmlNamespaceManager
            Private rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' Holds the same id as InvoiceComplement.complementPath; the lookups in this class use
            ''' exportPath.
            ''' </summary>
            Private complementPath As String = SecondaryResource.GetString2(4625184)
            Friend ExportNode As XmlNode
            Friend OriginNode As XmlNode
            Friend DestinationNode As XmlNode
            Friend Origin As ExportOrigin
            Friend Destination As ExportDestination
            ''' <summary>
            ''' Declared after the other fields but still initialized before the constructor body,
            ''' so the lookup below can use it.
            ''' </summary>
            Private exportPath As String = SecondaryResource.GetString2(4625411)

            ''' <summary>
            ''' Both prefixes are registered before the first lookup, so a path using either one
            ''' resolves.
            ''' </summary>
            Public Sub New(sourceDocument As XmlDocument)
                Me.Document = sourceDocument
                namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                namespaceManager.AddNamespace(SecondaryResource.GetString2(4625528), Setting12)
                ' First lookup of exportPath; every property repeats it.
                Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                ' Exists is set only when the export element is absent.
                If Me.Node Is Nothing Then
                    ' The Boolean comes from constant 1865304; a present export element leaves
                    ' Exists untouched.
                    Me.Exists = PrimaryResource.GetConstant(1865304) <> 0
                End If
            End Sub

            ''' <summary>
            ''' Code selects exportPath again, so it follows an export element added after
            ''' construction.
            ''' </summary>
            Public Property Code As String
                Get
                    ' Code uses attribute-name resource 386182, the same id as StampInfo.Uuid, on
                    ' a different element.
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                    Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865276) <> 0, "", "")
                End Get
                Set(value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Value is rounded only on write. If the digit constant were 0, 2.5 would be stored as
            ''' 2 and 3.5 as 4.
            ''' </summary>
            Public Property Value As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4625341)
                    Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                    ' No rounding on read: text written by other code with more digits comes back
                    ' with all of them.
                    Return CDbl(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865280) <> 0, "", PrimaryResource.GetConstant(1865284)))
                End Get
                Set(newValue As Double)
                    ' Math.Round uses banker's rounding: with 2 digits, 1.125 becomes 1.12 and
                    ' 1.375 becomes 1.38. The digit count has to be between 0 and 15, or
                    ' Math.Round throws ArgumentOutOfRangeException.
                    newValue = Math.Round(newValue, PrimaryResource.GetConstant(1865288))
                    Dim attributeName As String = SecondaryResource.GetString2(4625341)
                    Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, CStr(newValue), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Weight, resource 4625378, is rounded with constant 1865300 before it is written.
            ''' </summary>
            Public Property Weight As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4625378)
                    Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                    Return CDbl(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1865292) <> 0, "", PrimaryResource.GetConstant(1865296)))
                End Get
                Set(value As Double)
                    ' Same rounding rule and digit range as Value, with its own constant.
                    value = Math.Round(value, PrimaryResource.GetConstant(1865300))
                    Dim attributeName As String = SecondaryResource.GetString2(4625378)
                    Me.Node = Me.Document.SelectSingleNode(exportPath, namespaceManager)
                    AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Origin point. Properties use the node selected once in the constructor, and Latitude
            ''' and Longitude are rounded before they are written.
            ''' </summary>
            Public NotInheritable Class ExportOrigin
                Inherits ReportXmlInfo

                Private namespaceManager As XmlNamespaceManager
                ''' <summary>
                ''' Resource 5297141, selected only in the constructor.
                ''' </summary>
                Private originPath As String = SecondaryResource.GetString2(5297141)

                ''' <summary>
                ''' Same two prefixes as ExportDetails, registered before the single lookup.
                ''' </summary>
                Public Sub New(sourceDocument As XmlDocument)
                    Me.Document = sourceDocument
                    namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                    namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                    namespaceManager.AddNamespace(SecondaryResource.GetString2(4625528), Setting12)
                    Me.Node = Me.Document.SelectSingleNode(originPath, namespaceManager)
                    If Me.Node Is Nothing Then
                        ' Exists changes only when the origin element is absent.
                        Me.Exists = PrimaryResource.GetConstant(1962168) <> 0
                    End If
                End Sub

                ''' <summary>
                ''' CountryCode, resource 5297081, is written without checks.
                ''' </summary>
                Public Property CountryCode As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297081)
                        Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1962148) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297081)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End Set
                End Property

                ''' <summary>
                ''' Latitude is rounded on write but not on read.
                ''' </summary>
                Public Property Latitude As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297110)
                        ' No fallback argument, so empty text reaches CDbl and raises
                        ' InvalidCastException.
                        Return CDbl(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1962152) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        ' Banker's rounding to the digit count from the constant, which has to be
                        ' between 0 and 15.
                        value = Math.Round(value, PrimaryResource.GetConstant(1962156))
                        Dim attributeName As String = SecondaryResource.GetString2(5297110)
                        AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                    End Set
                End Property

                Public Property Longitude As Double
                    Get
                        ' Longitude uses attribute-name resource 67510, the same id
                        ' ConceptItem.Quantity and the tax Amount properties use, each on its own
                        ' element.
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        Return CDbl(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1962160) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        ' Rounded with its own constant, 1962164, before CStr, so the stored text
                        ' has at most that many decimals. A very small value such as 0.00001 is
                        ' still written in exponent form.
                        value = Math.Round(value, PrimaryResource.GetConstant(1962164))
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                    End Set
                End Property
            End Class

            ''' <summary>
            ''' Same layout as ExportOrigin, with its own path and attribute names, except
            ''' Longitude, which also uses 67510.
            ''' </summary>
            Public NotInheritable Class ExportDestination
                Inherits ReportXmlInfo

                Private namespaceManager As XmlNamespaceManager
                ''' <summary>
                ''' Resource 5297377, selected once in the constructor.
                ''' </summary>
                Private destinationPath As String = SecondaryResource.GetString2(5297377)

                Public Sub New(sourceDocument As XmlDocument)
                    Me.Document = sourceDocument
                    namespaceManager = New XmlNamespaceManager(Me.Document.NameTable)
                    namespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
                    namespaceManager.AddNamespace(SecondaryResource.GetString2(4625528), Setting12)
                    ' The single lookup; every property uses this node afterward.
                    Me.Node = Me.Document.SelectSingleNode(destinationPath, namespaceManager)
                    If Me.Node Is Nothing Then
                        ' Same rule as ExportOrigin: only a missing element changes Exists.
                        Me.Exists = PrimaryResource.GetConstant(1962192) <> 0
                    End If
                End Sub

                ''' <summary>
                ''' CountryCode, resource 5297315, is written without checks.
                ''' </summary>
                Public Property CountryCode As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297315)
                        Return AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1962172) <> 0, "", "")
                    End Get
                    Set(value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297315)
                        AttributeValue(Me.Node, attributeName, value, "", "")
                    End Set
                End Property

                ''' <summary>
                ''' Latitude, resource 5297348, is rounded on write only.
                ''' </summary>
                Public Property Latitude As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297348)
                        Return CDbl(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1962176) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        ' Rounded like ExportOrigin.Latitude, with its own digit constant.
                        value = Math.Round(value, PrimaryResource.GetConstant(1962180))
                        Dim attributeName As String = SecondaryResource.GetString2(5297348)
                        AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                    End Set
                End Property

                ''' <summary>
                ''' Not rounded on read, and empty text reaches CDbl with no fallback.
                ''' </summary>
                Public Property Longitude As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        Return CDbl(AttributeValue(Me.Node, attributeName, PrimaryResource.GetConstant(1962184) <> 0, "", ""))
                    End Get
                    Set(value As Double)
                        ' Constant 1962188 sets the digit count, which has to lie between 0 and
                        ' 15.
                        value = Math.Round(value, PrimaryResource.GetConstant(1962188))
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        AttributeValue(Me.Node, attributeName, CStr(value), "", "")
                    End Set
                End Property
            End Class
        End Class

    End Class
End Namespace
