' Builds and edits an XML invoice document through nested section classes. Most sections hold the
' shared XmlDocument through InvoiceSection, register a prefix in their own XmlNamespaceManager,
' and append their element when the path they look for is missing, usually only when their exists
' flag is False. Most getters and setters reselect their node by XPath on every call and read or
' write one attribute through the AttributeValue helper, so the node held by InvoiceSection
' changes on each access. Element names, attribute names, paths and flags all come from
' SecondaryResource and PrimaryResource lookups. Sections must be built parent first:
' InvoiceHeader creates the root element that the other top-level sections append under, and child
' wrappers such as TaxEntry, TransferTaxes and StampDetails look up nodes their parents made.
Imports System.Xml

Namespace Singletons
    Partial Public NotInheritable Class InvoiceDocument2
        Inherits ReportXmlInfo

#Region "Atributos"
        ''' <summary>
        ''' _folder starts empty, so the FilePath initializer below formats the path with an empty
        ''' folder until the BaseName setter fills it in.
        ''' </summary>
        Private _folder As String = ""
        ''' <summary>
        ''' _baseName must be initialized before FilePath. Field initializers run in declaration
        ''' order, and FilePath reads this field through the BaseName property; moved below
        ''' FilePath, it would still be Nothing when the path is formatted.
        ''' </summary>
        Private _baseName As String = SecondaryResource.GetString2(386197)
        ''' <summary>
        ''' _fixedPath is a Boolean taken from a resource constant here, and the constructor
        ''' replaces it with a second constant when it receives a non-empty path.
        ''' </summary>
        Private _fixedPath As Boolean = PrimaryResource.GetConstant(178140) <> 0
        ''' <summary>
        ''' FilePath is formatted from one resource format string with _folder and BaseName as its
        ''' two arguments. The BaseName setter uses the same format when it rebuilds the path, and
        ''' the constructor overwrites the path when a non-empty path argument is given.
        ''' </summary>
        Friend FilePath As String = TextFormat.Format(SecondaryResource.GetString2(385355), _folder, BaseName)
        ''' <summary>
        ''' The section fields below are typed to the nested classes declared further down; each
        ''' wraps one part of the document and has to be constructed after the section that owns its
        ''' parent element.
        ''' </summary>
        Friend Header As InvoiceHeader
        Friend Issuer As IssuerInfo
        Friend Recipient As RecipientInfo
        Friend Concepts As ConceptCollection
        Friend Taxes As TaxesBlock
        Friend Stamp As StampInfo
        ''' <summary>
        ''' CreatedAt is captured once, from Clock.GetNow, while the instance is being constructed.
        ''' </summary>
        Friend CreatedAt As Date = Clock.GetNow()
        ''' <summary>
        ''' The BaseName setter uses WorkFolder only as a switch: when it is non-empty the folder is
        ''' rebuilt. Its own text never enters the folder or FilePath.
        ''' </summary>
        Friend WorkFolder As String = ""
#End Region

        ''' <summary>
        ''' Builds an instance that ends up holding a fresh, empty XmlDocument. When load is True,
        ''' LoadDefaults runs first, before that document is attached. A non-empty path replaces the
        ''' FilePath computed by the field initializers and resets _fixedPath from a resource
        ''' constant. For example, New() keeps the initializer path and the initializer flag, while
        ''' New(True, p) with a non-empty p runs LoadDefaults and then uses p as FilePath.
        ''' </summary>
        Public Sub New(Optional ByVal load As Boolean = False, Optional ByVal path As String = "")
            If load Then
                LoadDefaults()
            End If
            ' The new document is attached after LoadDefaults has run, so every instance finishes
            ' construction holding an XmlDocument of its own, not one shared with another
            ' instance.
            InvoiceSection.SetDocument(Me, New XmlDocument())
            ' The path is compared with the empty string using a flag read from PrimaryResource.
            ' Any result other than equal counts as a supplied path.
            If TextComparison.Compare(path, "", PrimaryResource.GetConstant(178144) <> 0) <> 0 Then
                FilePath = path
                _fixedPath = PrimaryResource.GetConstant(178148) <> 0
            End If
        End Sub

        ''' <summary>
        ''' BaseName is the name part of FilePath. Reading it returns the stored name, whatever the
        ''' state of WorkFolder.
        ''' </summary>
        Public Property BaseName As String
            Get
                Return _baseName
            End Get
            Set(ByVal value As String)
                _baseName = value
                ' The folder is recomputed and FilePath rebuilt only when WorkFolder is non-empty.
                ' With an empty WorkFolder the new name is stored but FilePath keeps the old name.
                ' For example, setting BaseName while WorkFolder is empty leaves FilePath
                ' unchanged until a later set happens with WorkFolder non-empty.
                If TextComparison.Compare(WorkFolder, "", PrimaryResource.GetConstant(178104) <> 0) <> 0 Then
                    ' The folder is a resource prefix concatenated with StartupFolder.GetPath, so
                    ' its location follows the startup folder.
                    _folder = TextJoin.Concat(SecondaryResource.GetString2(385799), StartupFolder.GetPath())
                    ' A missing folder is created on the spot, so the rebuilt FilePath points into
                    ' a directory that exists.
                    If Not PathChecks.FolderExists(_folder) Then
                        PathChecks.CreateFolder(_folder)
                    End If
                    ' Rebuilt with the same format string as the field initializer, now with the
                    ' computed folder and the new base name.
                    FilePath = TextFormat.Format(SecondaryResource.GetString2(385355), _folder, BaseName)
                End If
            End Set
        End Property

#Region " DECLARACIONES "
        ''' <summary>
        ''' Wraps the root element of the invoice. Its constructor can write the XML declaration,
        ''' the root element and a schema location attribute, and every property reads or writes one
        ''' attribute on that root, selected again by _path on each access.
        ''' </summary>
        Public NotInheritable Class InvoiceHeader
            Inherits ReportXmlInfo

            ''' <summary>
            ''' _declaration is set only by a construction that creates the root. It stays Nothing
            ''' when the root already exists or exists is True.
            ''' </summary>
            Private _declaration As XmlDeclaration
            ''' <summary>
            ''' Each section creates its own XmlNamespaceManager over the document's name table, so
            ''' prefix registrations made here do not change the other sections' managers.
            ''' </summary>
            Private _nsManager As XmlNamespaceManager
            ''' <summary>
            ''' _path uses the same resource as the other sections' _rootPath, so the selects in
            ''' this class find the root element that this constructor creates.
            ''' </summary>
            Private _path As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' The Subtotal, Discount, Total, Currency, PaymentForm, PaymentMethod, SourceSeal and
            ''' Stamp setters copy their value into these text fields as well as writing the
            ''' attribute. Discount, Total and Currency all write _amountText, so it holds whichever
            ''' of the three was set last.
            ''' </summary>
            Private _subtotalText As String
            Private _amountText As String
            Private _paymentFormText As String
            Private _paymentMethodText As String
            Private _sealText As String
            Private _stampText As String

            ''' <summary>
            ''' Builds the header over the given document. When no root is found and exists is
            ''' False, it writes the declaration, creates the root in CfdiNamespace, appends it as
            ''' the document element and attaches the schema location attribute. When the root is
            ''' found, or exists is True, nothing is written, and the properties work against
            ''' whatever the document already holds.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                ' The manager has to use the document's name table, which is why it is created
                ' only after the document is stored in InvoiceSection.
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                ' Registers the lookup prefix that _path relies on. Every SelectNode call in this
                ' class passes _nsManager so prefixed paths resolve against CfdiNamespace.
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Existence is tested by selecting _path, so a document that already has its root
                ' element is left untouched.
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        _declaration = XmlDom.CreateDeclaration(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(230782), SecondaryResource.GetString2(3403825), SharedHolder2183.SharedText218)
                        ' The declaration is inserted before the current root, and this happens
                        ' before the new root is appended, so the declaration comes first in the
                        ' document.
                        XmlDom.InsertBefore(InvoiceSection.GetDocument(Me), _declaration, RootLocator.GetRoot(InvoiceSection.GetDocument(Me)))
                        ' The new root becomes the section node and is then appended to the
                        ' document itself, which makes it the document element.
                        InvoiceSection.SetNode(Me, XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1512038), CfdiNamespace))
                        XmlDom.AppendChild(InvoiceSection.GetDocument(Me), InvoiceSection.GetNode(Me))
                        ' The schema location attribute is built from three resource strings,
                        ' given the SchemaLocation value and attached to the root found by
                        ' RootLocator.
                        Dim attribute As XmlAttribute = XmlDom.CreateAttribute(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(4623505), SecondaryResource.GetString2(4623512), SecondaryResource.GetString2(4622709))
                        XmlDom.SetValue(attribute, SchemaLocation)
                        XmlDom.SetAttributeNode(RootLocator.GetRoot(InvoiceSection.GetDocument(Me)), attribute)
                    End If
                End If
            End Sub

            ''' <summary>
            ''' Series reselects the root on each get and set. The setter ignores empty input, so
            ''' the attribute can't be cleared through this property; a non-empty value writes or
            ''' replaces it.
            ''' </summary>
            Public Property Series As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3257759)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    ' This is the read form of AttributeValue: a Boolean from a resource constant
                    ' goes in the third position, where setters pass the new text.
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868220) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    ' Empty input returns without any lookup or write.
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868224) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(3257759)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Folio follows the same pattern as Series: the root is reselected on each access and
            ''' empty input is skipped on set.
            ''' </summary>
            Public Property Folio As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629581)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868228) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868232) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629581)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Place is required. An empty value raises an exception whose message is a resource
            ''' prefix joined with the attribute name, and nothing is written.
            ''' </summary>
            Public Property Place As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4622922)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868236) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4622922)
                    ' The check runs before the node is reselected, so a rejected value leaves the
                    ' section node as it was.
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868240) <> 0) = 0 Then
                        Throw ExceptionFactory.CreateException(TextJoin.Concat(SecondaryResource.GetString2(4622953), attributeName))
                    End If
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' DocumentType rejects empty input with a MessageBoxException that carries a resource
            ''' message and an icon value from PrimaryResource, not the generic exception that Place
            ''' raises.
            ''' </summary>
            Public Property DocumentType As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629592)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868244) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868248) <> 0) = 0 Then
                        ' The icon is a resource integer cast to MessageBoxIcon. The exception is
                        ' raised before the attribute name is read or the node is looked up.
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623077), CType(PrimaryResource.GetConstant(1868252), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4629592)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property Subtotal As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(2901567)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Dim text As String = AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868256) <> 0, "", "")
                    If TextComparison.Compare(text, "", PrimaryResource.GetConstant(1868260) <> 0) = 0 Then
                        result = PrimaryResource.GetDouble(1868264)
                    Else
                        result = NumberParser.ToDouble(text)
                    End If
                    Return result
                End Get
                Set(ByVal value As Double)
                    ' DecimalFormatter.Format is called twice with the same value, so the cached
                    ' text and the attribute text come from the same formatting rule.
                    _subtotalText = DecimalFormatter.Format(value)
                    Dim attributeName As String = SecondaryResource.GetString2(2901567)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Discount uses the same read rule as Subtotal: empty text gives a resource default,
            ''' anything else is parsed. Its setter stores the formatted text in _amountText.
            ''' </summary>
            Public Property Discount As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(4629627)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Dim text As String = AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868272) <> 0, "", "")
                    ' Each numeric getter has its own resource constants for the comparison flag
                    ' and the default, so the defaults of Subtotal, Discount and Total can differ.
                    If TextComparison.Compare(text, "", PrimaryResource.GetConstant(1868276) <> 0) = 0 Then
                        result = PrimaryResource.GetDouble(1868280)
                    Else
                        result = NumberParser.ToDouble(text)
                    End If
                    Return result
                End Get
                Set(ByVal value As Double)
                    _amountText = DecimalFormatter.Format(value)
                    Dim attributeName As String = SecondaryResource.GetString2(4629627)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Total reads with the same empty-default rule as Subtotal. Its setter also writes
            ''' _amountText, so after setting Discount and then Total, _amountText holds the
            ''' formatted Total.
            ''' </summary>
            Public Property Total As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(4629644)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Dim text As String = AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868288) <> 0, "", "")
                    If TextComparison.Compare(text, "", PrimaryResource.GetConstant(1868292) <> 0) = 0 Then
                        result = PrimaryResource.GetDouble(1868296)
                    Else
                        result = NumberParser.ToDouble(text)
                    End If
                    Return result
                End Get
                Set(ByVal value As Double)
                    _amountText = DecimalFormatter.Format(value)
                    Dim attributeName As String = SecondaryResource.GetString2(4629644)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' The Currency setter has no emptiness check, so empty text is written too. It stores
            ''' the raw text in _amountText, replacing any formatted amount kept there.
            ''' </summary>
            Public Property Currency As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623156)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868304) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    _amountText = value
                    Dim attributeName As String = SecondaryResource.GetString2(4623156)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' PaymentForm writes any value, empty included, and keeps a copy in _paymentFormText.
            ''' </summary>
            Public Property PaymentForm As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(2953766)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868308) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    _paymentFormText = value
                    Dim attributeName As String = SecondaryResource.GetString2(2953766)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' PaymentMethod follows PaymentForm: no emptiness check, with a copy kept in
            ''' _paymentMethodText.
            ''' </summary>
            Public Property PaymentMethod As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629663)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868312) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    _paymentMethodText = value
                    Dim attributeName As String = SecondaryResource.GetString2(4629663)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' CfdiUse is mandatory. Empty input raises a MessageBoxException before the node is
            ''' looked up.
            ''' </summary>
            Public Property CfdiUse As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629690)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868316) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868320) <> 0) = 0 Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623187), CType(PrimaryResource.GetConstant(1868324), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4629690)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Condition, PostalCode, Notes and TaxRegime are optional. Their setters skip empty
            ''' input, so any existing attribute stays in place.
            ''' </summary>
            Public Property Condition As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629713)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868328) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868332) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629713)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Because empty input is skipped, a blank postal code from a caller doesn't erase a
            ''' value already present in a loaded document.
            ''' </summary>
            Public Property PostalCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629738)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868336) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868340) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629738)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Notes uses the same skip-on-empty setter and reselects the root on each access.
            ''' </summary>
            Public Property Notes As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(69340)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868344) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868348) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(69340)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' TaxRegime writes only non-empty text, with its own resource constant as the
            ''' comparison flag.
            ''' </summary>
            Public Property TaxRegime As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(69388)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868352) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868356) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(69388)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' IssueDate is written with a fixed date pattern. On read, one substring of the stored
            ''' text is replaced before DateParser.Parse converts it, so a change to the write
            ''' pattern has to be matched by this replacement.
            ''' </summary>
            Public Property IssueDate As Date
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629773)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    ' The raw attribute has one resource substring replaced by another, and the
                    ' result goes to DateParser.Parse. The read therefore depends on both the
                    ' write pattern and this replacement pair.
                    Return DateParser.Parse(TextEdits.Replace(AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868360) <> 0, "", ""), SecondaryResource.GetString2(386338), SecondaryResource.GetString2(59914)))
                End Get
                Set(ByVal value As Date)
                    Dim attributeName As String = SecondaryResource.GetString2(4629773)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    ' The setter formats with pattern resource 4623291, the same pattern
                    ' StampInfo.StampTime and LocationInfo.LocationDate use when writing.
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DateText.FormatDate(value, SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property

            ''' <summary>
            ''' SourceSeal reads and writes the attribute named by resource 386182.
            ''' StampInfo.StampSerial, LocationInfo.LocationCode and StampDetails.StampSource use
            ''' the same name on their own nodes. The setter also keeps a copy in _sealText.
            ''' </summary>
            Public Property SourceSeal As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868364) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    _sealText = value
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' This header Stamp writes any value, empty included, and keeps a copy in _stampText.
            ''' It is a string attribute, separate from the outer Stamp field of type StampInfo.
            ''' </summary>
            Public Property Stamp As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(391216)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868368) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    _stampText = value
                    Dim attributeName As String = SecondaryResource.GetString2(391216)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Certificate, CertNumber and OriginalChain pass their values straight through to
            ''' attributes on the root, with no emptiness check on either get or set.
            ''' </summary>
            Public Property Certificate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623330)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868372) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623330)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property CertNumber As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623351)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868376) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623351)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property OriginalChain As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623382)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868380) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623382)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' StampDate is written with DateText.ToText and read with plain DateParser.Parse,
            ''' without the substring replacement IssueDate applies. Its stored text is whatever
            ''' DateText.ToText produces.
            ''' </summary>
            Public Property StampDate As Date
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623423)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return DateParser.Parse(AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868384) <> 0, "", ""))
                End Get
                Set(ByVal value As Date)
                    Dim attributeName As String = SecondaryResource.GetString2(4623423)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DateText.ToText(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Envelope passes its value straight through to an attribute on the root.
            ''' </summary>
            Public Property Envelope As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4623464)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868388) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4623464)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps the issuer element under the root and owns three child wrappers, Entry, Detail and
        ''' _extra. Their paths are built from the issuer path, so they find or create their
        ''' elements inside the issuer element.
        ''' </summary>
        Public NotInheritable Class IssuerInfo
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' _path is the issuer element path. The same resource string is passed as parentPath
            ''' to every child wrapper in the constructor, so the two must stay equal.
            ''' </summary>
            Private _path As String = SecondaryResource.GetString2(4623541)
            Friend Entry As TaxEntry
            Friend Detail As TaxDetail
            Friend _extra As ExtraInfo

            ''' <summary>
            ''' Creates the issuer element when it is missing and exists is False, then builds the
            ''' three child wrappers whether or not anything was created. The order matters: the
            ''' issuer element has to be in the document before the children run, because each child
            ''' selects it by the issuer path when it needs to append its own element.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        ' The root is selected into the section node, and the new issuer element
                        ' is appended under it.
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _rootPath, _nsManager))
                        XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1517345), CfdiNamespace))
                    End If
                End If
                ' Each child gets an exists flag from its own resource constant, independent of
                ' the exists argument passed to this constructor.
                Entry = New TaxEntry(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(4623596), PrimaryResource.GetConstant(1868400) <> 0)
                Detail = New TaxDetail(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(4623627), PrimaryResource.GetConstant(1868404) <> 0)
                _extra = New ExtraInfo(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(4623541), SecondaryResource.GetString2(3303274), PrimaryResource.GetConstant(1868408) <> 0)
                ' Entry.Kind is set after construction, so the TaxEntry constructor runs with the
                ' Kind from its field initializer. Kind only matters to the Rate, Base and
                ' TypeCode setters.
                Entry.Kind = CType(PrimaryResource.GetConstant(1868412), TaxEntry.TaxKind)
            End Sub

            ''' <summary>
            ''' Rfc writes any value, empty included, onto the issuer element. It uses the same
            ''' attribute resource as RecipientInfo.RecipientRfc.
            ''' </summary>
            Public Property Rfc As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3157693)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868392) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(3157693)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Name uses the same attribute resource as RecipientInfo.RecipientName, so both
            ''' sections store the name under one attribute name on their own elements. It writes
            ''' empty values too.
            ''' </summary>
            Public Property Name As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3384740)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868396) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(3384740)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps the recipient element under the root, with one TaxEntry child whose Kind is set
        ''' right after that child is built.
        ''' </summary>
        Public NotInheritable Class RecipientInfo
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            Private _path As String = SecondaryResource.GetString2(4623717)
            Friend Entry As TaxEntry

            ''' <summary>
            ''' Follows IssuerInfo's creation rule: the recipient element is appended under the root
            ''' only when it is missing and exists is False. Entry is built afterwards so its parent
            ''' path resolves to the recipient element.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _rootPath, _nsManager))
                        XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1517674), CfdiNamespace))
                    End If
                End If
                ' The child's exists flag comes from a resource constant, not from this
                ' constructor's exists argument.
                Entry = New TaxEntry(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(4623717), SecondaryResource.GetString2(731845), PrimaryResource.GetConstant(1868436) <> 0)
                Entry.Kind = CType(PrimaryResource.GetConstant(1868440), TaxEntry.TaxKind)
            End Sub

            ''' <summary>
            ''' RecipientRfc skips empty input, while IssuerInfo.Rfc writes it; both use the same
            ''' attribute name resource.
            ''' </summary>
            Public Property RecipientRfc As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3157693)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868416) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868420) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(3157693)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' RecipientName is mandatory. Empty input raises a MessageBoxException with a resource
            ''' message and an icon from PrimaryResource before any lookup.
            ''' </summary>
            Public Property RecipientName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(3384740)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868424) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868428) <> 0) = 0 Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623648), CType(PrimaryResource.GetConstant(1868432), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(3384740)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps one child element, named by the caller, under a parent path and applies
        ''' Kind-dependent rules in three setters. For Transfer, an empty Rate, Base or TypeCode
        ''' throws. For the Kind in each setter's second Case, an empty value is skipped without a
        ''' write. Every other case writes the value.
        ''' </summary>
        Public NotInheritable Class TaxEntry
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            ''' <summary>
            ''' Kind starts from a resource constant and is usually overwritten by the owning
            ''' section after construction. The setters read it on every call, so changing it later
            ''' changes which rule applies.
            ''' </summary>
            Public Kind As TaxKind = CType(PrimaryResource.GetConstant(1868552), TaxKind)
            ''' <summary>
            ''' _path starts empty and is set from the parent path and the element name in the
            ''' constructor.
            ''' </summary>
            Private _path As String = ""

            ''' <summary>
            ''' parentPath must select an existing element whenever creation is needed, because the
            ''' new child is appended to whatever that select returns.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, ByVal parentPath As String, ByVal elementName As String, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _path = parentPath
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The child path is the parent path, a separator resource and elementName joined
                ' by PathJoiner. The select below uses this joined path, and the append branch
                ' creates an element named elementName under the node that parentPath selects.
                _path = PathJoiner.Join(_path, SecondaryResource.GetString2(4624138), elementName)
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        ' When an element is created, the section node is left at the parent, not
                        ' the new child. The properties reselect _path on every access, so later
                        ' reads and writes reach the child anyway.
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), parentPath, _nsManager))
                        XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), elementName, CfdiNamespace))
                    End If
                End If
            End Sub

            ''' <summary>
            ''' Code is mandatory and raises a MessageBoxException on empty input. Description,
            ''' below, skips empty input instead.
            ''' </summary>
            Public Property Code As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624149)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868444) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868448) <> 0) = 0 Then
                        Throw New MessageBoxException(SecondaryResource.GetString2(4623776), CType(PrimaryResource.GetConstant(1868452), MessageBoxIcon))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4624149)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Description writes only non-empty text and keeps any existing value otherwise.
            ''' </summary>
            Public Property Description As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624158)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868456) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868460) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624158)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Worked through: with Kind = Transfer, setting Rate to empty text throws the resource
            ''' message and writes nothing. With Kind equal to the constant in the second Case, the
            ''' same empty text returns silently. A non-empty value, or a Kind that matches neither
            ''' Case, is written.
            ''' </summary>
            Public Property Rate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629784)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868464) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String
                    ' The Select Case runs before the node lookup, so a rejected or skipped value
                    ' leaves the section node untouched.
                    Select Case Kind
                        Case TaxKind.Transfer
                            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868472) <> 0) = 0 Then
                                Throw ExceptionFactory.CreateException(SecondaryResource.GetString2(4623825))
                            End If
                        ' This Case converts a resource constant to TaxKind. Select Case stops at
                        ' the first match, so if that constant equals Transfer, the first Case
                        ' wins and this branch never runs.
                        Case CType(PrimaryResource.GetConstant(1868468), TaxKind)
                            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868476) <> 0) = 0 Then
                                Return
                            End If
                    End Select
                    attributeName = SecondaryResource.GetString2(4629784)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Base follows the same Kind rules as Rate, with its own exception message and its own
            ''' constant for the second Case.
            ''' </summary>
            Public Property Base As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629797)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868480) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String
                    Select Case Kind
                        Case TaxKind.Transfer
                            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868488) <> 0) = 0 Then
                                Throw ExceptionFactory.CreateException(SecondaryResource.GetString2(4623900))
                            End If
                        Case CType(PrimaryResource.GetConstant(1868484), TaxKind)
                            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868492) <> 0) = 0 Then
                                Return
                            End If
                    End Select
                    attributeName = SecondaryResource.GetString2(4629797)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Amount, Factor, Percent, Import and Total skip empty input whatever the Kind.
            ''' </summary>
            Public Property Amount As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629816)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868496) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868500) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629816)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property Factor As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629831)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868504) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868508) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629831)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property Percent As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624002)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868512) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868516) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624002)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' TypeCode applies the same Kind rules as Rate and Base, with its own message and
            ''' constants.
            ''' </summary>
            Public Property TypeCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624183)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868520) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String
                    Select Case Kind
                        Case TaxKind.Transfer
                            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868528) <> 0) = 0 Then
                                Throw ExceptionFactory.CreateException(SecondaryResource.GetString2(4624023))
                            End If
                        Case CType(PrimaryResource.GetConstant(1868524), TaxKind)
                            If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868532) <> 0) = 0 Then
                                Return
                            End If
                    End Select
                    attributeName = SecondaryResource.GetString2(4624183)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property Import As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624098)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868536) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868540) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624098)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property Total As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624117)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868544) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868548) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624117)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' TaxKind selects the emptiness rule in the Rate, Base and TypeCode setters. Transfer
            ''' is the only member named directly in those Select Case branches.
            ''' </summary>
            Public Enum TaxKind As Integer
                Transfer = 0
                Withholding = 1
            End Enum
        End Class

        ''' <summary>
        ''' Wraps a second child element with the same path scheme as TaxEntry, reading and writing
        ''' the same attribute name resources in the same order. DetailCode matches Code, DetailName
        ''' Description, DetailUnit Rate, DetailValue Base, DetailRate Amount, DetailBase Factor,
        ''' DetailTax Percent, DetailFactor TypeCode, DetailAmount Import and DetailKind Total. It
        ''' has no Kind, so no setter depends on a kind.
        ''' </summary>
        Public NotInheritable Class TaxDetail
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _path As String = ""

            ''' <summary>
            ''' Uses TaxEntry's find-or-append logic. The joined path is tested first, and only a
            ''' missing element with exists False leads to an append under parentPath.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, ByVal parentPath As String, ByVal elementName As String, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _path = parentPath
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                _path = PathJoiner.Join(_path, SecondaryResource.GetString2(4624138), elementName)
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), parentPath, _nsManager))
                        XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), elementName, CfdiNamespace))
                    End If
                End If
            End Sub

            ''' <summary>
            ''' DetailCode throws through ExceptionFactory on empty input. It uses the same message
            ''' resource as TaxEntry.Code, but not a MessageBoxException.
            ''' </summary>
            Public Property DetailCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624149)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868556) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868560) <> 0) = 0 Then
                        Throw ExceptionFactory.CreateException(SecondaryResource.GetString2(4623776))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4624149)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' DetailName writes only non-empty text.
            ''' </summary>
            Public Property DetailName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624158)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868564) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868568) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624158)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' DetailUnit, DetailValue and DetailFactor write any value, empty included. The other
            ''' optional detail setters skip empty input.
            ''' </summary>
            Public Property DetailUnit As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629784)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868572) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4629784)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property DetailValue As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629797)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868576) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4629797)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' DetailRate, DetailBase, DetailTax, DetailAmount and DetailKind skip empty input, so
            ''' an existing attribute survives an empty assignment.
            ''' </summary>
            Public Property DetailRate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629816)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868580) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868584) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629816)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property DetailBase As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629831)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868588) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868592) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629831)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property DetailTax As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624002)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868596) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868600) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624002)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property DetailFactor As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624183)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868604) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624183)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property DetailAmount As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624098)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868608) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868612) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624098)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property

            Public Property DetailKind As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624117)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868616) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868620) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4624117)
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                        AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                    End If
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps one more caller-named child element under a parent path, with a single mandatory
        ''' attribute.
        ''' </summary>
        Public NotInheritable Class ExtraInfo
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _path As String = ""

            Public Sub New(ByVal document As XmlDocument, ByVal parentPath As String, ByVal elementName As String, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _path = parentPath
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                _path = PathJoiner.Join(_path, SecondaryResource.GetString2(4624138), elementName)
                ' The two conditions are combined with AndAlso, which gives the same outcome as
                ' the nested Ifs in TaxEntry and TaxDetail.
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing AndAlso Not exists Then
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), parentPath, _nsManager))
                    XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), elementName, CfdiNamespace))
                End If
            End Sub

            ''' <summary>
            ''' ExtraText is mandatory. Empty input throws through ExceptionFactory before the node
            ''' is reselected.
            ''' </summary>
            Public Property ExtraText As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624194)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868624) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868628) <> 0) = 0 Then
                        Throw ExceptionFactory.CreateException(SecondaryResource.GetString2(4624209))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4624194)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        Partial Public NotInheritable Class ConceptCollection
            Inherits CollectionBase

            ''' <summary>
            ''' ConceptCollection derives from CollectionBase rather than ReportXmlInfo, so it keeps
            ''' its document in _document instead of InvoiceSection.
            ''' </summary>
            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            Private _path As String = SecondaryResource.GetString2(4624278)
            ''' <summary>
            ''' _parentNode is set only when the constructor creates the container element. After a
            ''' load it stays Nothing.
            ''' </summary>
            Private _parentNode As XmlNode
            Private _document As XmlDocument
            ''' <summary>
            ''' NamespaceUri is used for both the prefix mapping and the created element, instead of
            ''' the CfdiNamespace value used by the other sections.
            ''' </summary>
            Friend NamespaceUri As String = SecondaryResource.GetString2(461297)
            Friend StartIndex As Integer = PrimaryResource.GetConstant(1868636)

            ''' <summary>
            ''' Either creates the container element and returns with the collection still empty, or
            ''' calls LoadConcepts when the container is found or exists is True. For example, a new
            ''' invoice with exists False gets a fresh container and no items, while a document that
            ''' already has the container goes through LoadConcepts.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                _document = document
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(document))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), NamespaceUri)
                ' The test uses the namespace manager built with NamespaceUri, so an existing
                ' container in a different namespace would not be found here.
                If XmlDom.SelectNode(_document, _path, _nsManager) Is Nothing AndAlso Not exists Then
                    _parentNode = XmlDom.SelectNode(_document, _rootPath, _nsManager)
                    ' The container is created in NamespaceUri, matching the prefix registration
                    ' above, so later selects through _nsManager find it.
                    XmlDom.AppendChild(_parentNode, XmlDom.CreateElement(_document, SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1519198), NamespaceUri))
                    Return
                End If
                LoadConcepts()
            End Sub

            ''' <summary>
            ''' Returns the list entry at index cast to Concept; the cast requires that entry to be
            ''' a Concept.
            ''' </summary>
            Public ReadOnly Property ConceptAt(ByVal index As Integer) As Concept
                Get
                    Return CType(ListItems.GetItem(ListItems.GetList(Me), index), Concept)
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Wraps one concept element held in ConceptNode. Unlike most sections, it never selects
        ''' its node by path: every property reads and writes ConceptNode directly, so ConceptNode
        ''' must be assigned before any property is used.
        ''' </summary>
        Public NotInheritable Class Concept
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _path As String = SecondaryResource.GetString2(4624278)
            Friend ConceptNode As XmlNode

            Public Sub New(ByVal document As XmlDocument)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                ' The prefix is registered with CfdiNamespace, although the collection that holds
                ' concepts registers NamespaceUri.
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
            End Sub

            Public Property ConceptCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624961)
                    ' The getter passes a resource constant as the last argument, where most other
                    ' getters pass empty text. ConceptName, ConceptUnit, ConceptKey and
                    ' ConceptValue do the same with their own constants.
                    Return AttributeValue(ConceptNode, attributeName, PrimaryResource.GetConstant(1868640) <> 0, "", PrimaryResource.GetConstant(1868644))
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624961)
                    ' The ConceptCode setter writes any value, empty included, straight to
                    ' ConceptNode.
                    AttributeValue(ConceptNode, attributeName, value, "", "")
                End Set
            End Property

            Public Property ConceptName As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629852)
                    Return AttributeValue(ConceptNode, attributeName, PrimaryResource.GetConstant(1868648) <> 0, "", PrimaryResource.GetConstant(1868652))
                End Get
                Set(ByVal value As String)
                    ' Empty names are rejected with a message built from a resource prefix and the
                    ' attribute name resource, and nothing is written.
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868656) <> 0) = 0 Then
                        Throw ExceptionFactory.CreateException(TextJoin.Concat(SecondaryResource.GetString2(4624372), SecondaryResource.GetString2(4629852)))
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4629852)
                    AttributeValue(ConceptNode, attributeName, value, "", "")
                End Set
            End Property

            Public Property ConceptUnit As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629875)
                    Return AttributeValue(ConceptNode, attributeName, PrimaryResource.GetConstant(1868660) <> 0, "", PrimaryResource.GetConstant(1868664))
                End Get
                Set(ByVal value As String)
                    ' An empty unit is replaced with the text of resource 182154, and that text is
                    ' written instead.
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868668) <> 0) = 0 Then
                        value = SecondaryResource.GetString2(182154)
                    End If
                    Dim attributeName As String = SecondaryResource.GetString2(4629875)
                    AttributeValue(ConceptNode, attributeName, value, "", "")
                End Set
            End Property

            Public Property ConceptKey As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629888)
                    ' ConceptKey and ConceptValue pass their values through to ConceptNode with no
                    ' emptiness check.
                    Return AttributeValue(ConceptNode, attributeName, PrimaryResource.GetConstant(1868672) <> 0, "", PrimaryResource.GetConstant(1868676))
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4629888)
                    AttributeValue(ConceptNode, attributeName, value, "", "")
                End Set
            End Property

            Public Property ConceptValue As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629905)
                    Return AttributeValue(ConceptNode, attributeName, PrimaryResource.GetConstant(1868680) <> 0, "", PrimaryResource.GetConstant(1868684))
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4629905)
                    AttributeValue(ConceptNode, attributeName, value, "", "")
                End Set
            End Property

            Public Property ConceptDetail As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629932)
                    Return AttributeValue(ConceptNode, attributeName, PrimaryResource.GetConstant(1868688) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    ' Empty detail text is skipped, leaving any existing attribute on ConceptNode.
                    If TextComparison.Compare(value, "", PrimaryResource.GetConstant(1868692) <> 0) <> 0 Then
                        Dim attributeName As String = SecondaryResource.GetString2(4629932)
                        AttributeValue(ConceptNode, attributeName, value, "", "")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Wraps an element appended under a given parent node. The constructor appends a new
            ''' element on every call without looking for one already present, so two ConceptAmounts
            ''' built on the same parent give two elements. Each instance works only on the element
            ''' it created.
            ''' </summary>
            Public NotInheritable Class ConceptAmounts
                Inherits ReportXmlInfo

                Private _amountsNode As XmlNode

                Public Sub New(ByVal parentNode As XmlNode)
                    ' The document comes from parentNode.OwnerDocument, so parentNode must belong
                    ' to a document.
                    InvoiceSection.SetDocument(Me, parentNode.OwnerDocument)
                    ' _amountsNode keeps the node returned by AppendChild, so the properties never
                    ' reselect by path.
                    _amountsNode = XmlDom.AppendChild(parentNode, XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(5297042), CfdiNamespace))
                End Sub

                ''' <summary>
                ''' AmountText and AmountCode pass their values straight through to _amountsNode.
                ''' </summary>
                Public Property AmountText As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297016)
                        Return AttributeValue(_amountsNode, attributeName, PrimaryResource.GetConstant(1962248) <> 0, "", "")
                    End Get
                    Set(ByVal value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297016)
                        AttributeValue(_amountsNode, attributeName, value, "", "")
                    End Set
                End Property

                Public Property AmountDate As Date
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(4629773)
                        ' The date text is parsed as stored, with no substring replacement before
                        ' DateParser.Parse.
                        Return DateParser.Parse(AttributeValue(_amountsNode, attributeName, PrimaryResource.GetConstant(1962252) <> 0, "", ""))
                    End Get
                    Set(ByVal value As Date)
                        Dim attributeName As String = SecondaryResource.GetString2(4629773)
                        ' The date is written with its own stored pattern and read back through
                        ' DateParser.Parse without the replacement used by
                        ' InvoiceHeader.IssueDate.
                        AttributeValue(_amountsNode, attributeName, DateText.FormatDate(value, SecondaryResource.GetString2(391141)), "", "")
                    End Set
                End Property

                Public Property AmountCode As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297029)
                        Return AttributeValue(_amountsNode, attributeName, PrimaryResource.GetConstant(1962256) <> 0, "", "")
                    End Get
                    Set(ByVal value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297029)
                        AttributeValue(_amountsNode, attributeName, value, "", "")
                    End Set
                End Property
            End Class
        End Class

        ''' <summary>
        ''' Wraps the taxes element under the root and creates its transfer and withholding wrappers
        ''' lazily, on first access.
        ''' </summary>
        Public NotInheritable Class TaxesBlock
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' _path is the same resource string that TransferTaxes and WithholdingTaxes use as
            ''' _parentPath, so this element must exist before either of them is built.
            ''' </summary>
            Private _path As String = SecondaryResource.GetString2(4624624)
            Private _transfers As TransferTaxes
            Private _withholdings As WithholdingTaxes

            ''' <summary>
            ''' Creates the taxes element under the root when it is missing and exists is False. The
            ''' Transfers and Withholdings wrappers are not built here.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing AndAlso Not exists Then
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _rootPath, _nsManager))
                    XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(465426), CfdiNamespace))
                End If
            End Sub

            ''' <summary>
            ''' The first read builds TransferTaxes with an exists flag from a resource constant and
            ''' caches it, so this getter can append a child element on first use. Later reads
            ''' return the same object without touching the document.
            ''' </summary>
            Public ReadOnly Property Transfers As TransferTaxes
                Get
                    If _transfers Is Nothing Then
                        _transfers = New TransferTaxes(InvoiceSection.GetDocument(Me), PrimaryResource.GetConstant(1868696) <> 0)
                    End If
                    Return _transfers
                End Get
            End Property

            ''' <summary>
            ''' Uses the lazy pattern of Transfers, with its own resource flag for WithholdingTaxes.
            ''' </summary>
            Public ReadOnly Property Withholdings As WithholdingTaxes
                Get
                    If _withholdings Is Nothing Then
                        _withholdings = New WithholdingTaxes(InvoiceSection.GetDocument(Me), PrimaryResource.GetConstant(1868700) <> 0)
                    End If
                    Return _withholdings
                End Get
            End Property

            ''' <summary>
            ''' TaxesLabel and TaxesCode pass their values straight through to attributes on the
            ''' taxes element, reselected on each access.
            ''' </summary>
            Public Property TaxesLabel As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624526)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868704) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624526)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property TaxesCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624577)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868708) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624577)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        Partial Public NotInheritable Class TransferTaxes
            Inherits ReportXmlInfo

            ''' <summary>
            ''' _parentPath and _path start as the same taxes element path. Only _path is extended
            ''' in the constructor.
            ''' </summary>
            Private _nsManager As XmlNamespaceManager
            Private _parentPath As String = SecondaryResource.GetString2(4624624)
            Private _path As String = SecondaryResource.GetString2(4624624)

            ''' <summary>
            ''' An empty list goes to ListInitializer.SetTraslados before anything else. The
            ''' constructor then either creates the transfers element and returns, or calls
            ''' LoadTraslados when the element is found or exists is True.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                ListInitializer.SetTraslados(Me, New List(Of TransferTax))
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' The child path is the parent path with a resource suffix concatenated directly,
                ' not joined through PathJoiner as TaxEntry does.
                _path = TextJoin.Concat(_path, SecondaryResource.GetString2(4624685))
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing AndAlso Not exists Then
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _parentPath, _nsManager))
                    XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(2314142), CfdiNamespace))
                    ' Returning here skips LoadTraslados, since a freshly created element has
                    ' nothing to load.
                    Return
                End If
                LoadTraslados()
            End Sub

            ''' <summary>
            ''' Auto-implemented list of TransferTax entries, first set at the start of the
            ''' constructor.
            ''' </summary>
            Public Property Traslados As List(Of TransferTax)
        End Class

        ''' <summary>
        ''' This is one transfer element. When a matching node exists, or exists is True, the node
        ''' passed in is bound. When none exists and exists is False, a new element is appended and
        ''' bound in its place.
        ''' </summary>
        Public NotInheritable Class TransferTax
            Inherits ReportXmlInfo

            ''' <summary>
            ''' _parentPath and _path start equal. The constructor extends _path with a suffix so it
            ''' addresses the transfer element itself.
            ''' </summary>
            Private _nsManager As XmlNamespaceManager
            Private _parentPath As String = SecondaryResource.GetString2(4624735)
            Private _path As String = SecondaryResource.GetString2(4624735)

            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False, Optional ByVal node As XmlNode = Nothing)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                _path = TextJoin.Concat(_path, SecondaryResource.GetString2(4624824))
                ' The select finds any matching transfer element, not a particular one. Once one
                ' exists, later constructions with exists False skip the append and bind the node
                ' argument instead. Example: the first TransferTax on a document with none appends
                ' and binds a new element; a second one built the same way binds the node passed
                ' in, which defaults to Nothing.
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _parentPath, _nsManager))
                        ' AppendChild returns the node now in the document, and it replaces the
                        ' parent as the bound node so the properties write to the new element.
                        Dim appended As XmlNode = XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(4625545), CfdiNamespace))
                        InvoiceSection.SetNode(Me, appended)
                        Return
                    End If
                End If
                ' Reached when an element already exists or exists is True. The caller's node
                ' becomes the bound node as given.
                InvoiceSection.SetNode(Me, node)
            End Sub

            ''' <summary>
            ''' The getter reads the bound node without reselecting. Empty text gives the resource
            ''' default from PrimaryResource.GetDouble, and anything else is parsed. The setter
            ''' formats the number with DecimalFormatter before writing.
            ''' </summary>
            Public Property TransferRate As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(4624961)
                    Dim text As String = AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868720) <> 0, "", "")
                    If TextComparison.Compare(text, "", PrimaryResource.GetConstant(1868724) <> 0) = 0 Then
                        result = PrimaryResource.GetDouble(1868728)
                    Else
                        result = NumberParser.ToDouble(text)
                    End If
                    Return result
                End Get
                Set(ByVal value As Double)
                    ' Uses attribute resource 4624961, the same name Withholding.WithholdingRate
                    ' uses and that WithholdingTotal sums.
                    Dim attributeName As String = SecondaryResource.GetString2(4624961)
                    ' Setting the rate reselects from _path only when no node is bound. In that
                    ' case the first node that matches _path is bound, and later reads and
                    ' writes of TransferTaxCode and TransferBase then use that node.
                    If InvoiceSection.GetNode(Me) Is Nothing Then
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    End If
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' TransferTaxCode and TransferBase read and write the bound node directly and never
            ''' reselect. They depend on a node bound by the constructor or by an earlier
            ''' TransferRate set.
            ''' </summary>
            Public Property TransferTaxCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4629965)
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868736) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4629965)
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' TransferBase uses the same attribute resource as Withholding.WithholdingTax and the
            ''' filter inside WithholdingTotal.
            ''' </summary>
            Public Property TransferBase As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624944)
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868740) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624944)
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        Partial Public NotInheritable Class WithholdingTaxes
            Inherits ReportXmlInfo

            ''' <summary>
            ''' Like TransferTaxes, both paths start at the taxes element, and only _path gets the
            ''' withholdings suffix.
            ''' </summary>
            Private _nsManager As XmlNamespaceManager
            Private _parentPath As String = SecondaryResource.GetString2(4624624)
            Private _path As String = SecondaryResource.GetString2(4624624)

            ''' <summary>
            ''' Mirrors TransferTaxes. An empty list goes to ListInitializer.SetRetenciones, then
            ''' either the withholdings element is created and the constructor returns, or
            ''' LoadRetenciones runs when the element is found or exists is True.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False)
                ListInitializer.SetRetenciones(Me, New List(Of Withholding))
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                _path = TextJoin.Concat(_path, SecondaryResource.GetString2(4624976))
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing AndAlso Not exists Then
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _parentPath, _nsManager))
                    XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(1596850), CfdiNamespace))
                    Return
                End If
                LoadRetenciones()
            End Sub

            ''' <summary>
            ''' Auto-implemented list of Withholding entries, first set at the start of the
            ''' constructor.
            ''' </summary>
            Public Property Retenciones As List(Of Withholding)

            ''' <summary>
            ''' Computes a total from the withholdings element on every read, with no cached value.
            ''' When the element is missing, it calls AppSettings.Execute with _path and
            ''' MessageBoxButtons and MessageBoxIcon values from PrimaryResource, then returns a
            ''' resource default. Otherwise it walks the element's children and adds a value only
            ''' for children whose attribute named by resource 4624944 equals resource 68380.
            ''' </summary>
            Public ReadOnly Property WithholdingTotal As Double
                Get
                    ' The section node is reselected from _path, so the result reflects the
                    ' document as it is at the moment of the read.
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Dim result As Double
                    Dim sum As Double
                    Dim enumerator As IEnumerator = Nothing
                    If InvoiceSection.GetNode(Me) Is Nothing Then
                        AppSettings.Execute(_path, CType(PrimaryResource.GetConstant(1868752), MessageBoxButtons), CType(PrimaryResource.GetConstant(1868756), MessageBoxIcon))
                        result = PrimaryResource.GetDouble(1868760)
                    Else
                        ' The running sum starts from a resource Double.
                        sum = PrimaryResource.GetDouble(1868768)
                        Try
                            enumerator = EnumeratorHolder.GetEnumerator(XmlDom.GetChildNodes(InvoiceSection.GetNode(Me)))
                            While EnumeratorHolder.MoveNext(enumerator)
                                Dim child As XmlNode = XmlNodeCaster.Cast(EnumeratorHolder.GetCurrent(enumerator))
                                ' Only matching children contribute. Example: with two children, A
                                ' whose filter attribute equals the resource text and B whose does
                                ' not, the loop adds A's value once and leaves B out. With no
                                ' children, the sum stays at its starting value.
                                If TextComparison.Compare(AttributeValue(child, SecondaryResource.GetString2(4624944), PrimaryResource.GetConstant(1868776) <> 0, "", ""), SecondaryResource.GetString2(68380), PrimaryResource.GetConstant(1868780) <> 0) = 0 Then
                                    sum = NumberParser.ToDouble(ObjectMath.Add(sum, AppSettings.Execute(CObj(AttributeValue(child, SecondaryResource.GetString2(4624961), PrimaryResource.GetConstant(1868784) <> 0, "", "")), CObj(PrimaryResource.GetConstant(1868788)), SecondaryResource.GetString2(363259))))
                                End If
                            End While
                        Finally
                            ' The Finally block releases the enumerator when
                            ' EnumeratorHolder.AsDisposable returns an object, even if a
                            ' conversion inside the loop throws.
                            If EnumeratorHolder.AsDisposable(enumerator) IsNot Nothing Then
                                Disposer.DisposeContainer(EnumeratorHolder.AsDisposable(enumerator))
                            End If
                        End Try
                        result = sum
                    End If
                    Return result
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Wraps one withholding element, binding or appending it by the same rule as TransferTax.
        ''' </summary>
        Public NotInheritable Class Withholding
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _parentPath As String = SecondaryResource.GetString2(4624851)
            Private _path As String = SecondaryResource.GetString2(4624851)

            ''' <summary>
            ''' As with TransferTax, the append branch runs only while the document has no element
            ''' at _path and exists is False. Otherwise the node argument is bound as given, Nothing
            ''' included.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal exists As Boolean = False, Optional ByVal node As XmlNode = Nothing)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                _path = TextJoin.Concat(_path, SecondaryResource.GetString2(4625009))
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    If Not exists Then
                        InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _parentPath, _nsManager))
                        Dim appended As XmlNode = XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(4625562), CfdiNamespace))
                        InvoiceSection.SetNode(Me, appended)
                        Return
                    End If
                End If
                InvoiceSection.SetNode(Me, node)
            End Sub

            ''' <summary>
            ''' The getter returns a resource default for empty text and parses anything else. The
            ''' setter writes to the bound node as it is, without the reselect that
            ''' TransferTax.TransferRate does when no node is bound.
            ''' </summary>
            Public Property WithholdingRate As Double
                Get
                    Dim result As Double
                    Dim attributeName As String = SecondaryResource.GetString2(4624961)
                    Dim text As String = AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868792) <> 0, "", "")
                    If TextComparison.Compare(text, "", PrimaryResource.GetConstant(1868796) <> 0) = 0 Then
                        result = PrimaryResource.GetDouble(1868800)
                    Else
                        result = NumberParser.ToDouble(text)
                    End If
                    Return result
                End Get
                Set(ByVal value As Double)
                    Dim attributeName As String = SecondaryResource.GetString2(4624961)
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' This is the attribute that WithholdingTotal compares with resource 68380 when it
            ''' picks which children to add.
            ''' </summary>
            Public Property WithholdingTax As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4624944)
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868808) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(4624944)
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps the complement container under the root and the stamp element inside it, then
        ''' builds StampDetails once both can be found. Its properties reselect _stampPath against
        ''' the whole document on each access.
        ''' </summary>
        Public NotInheritable Class StampInfo
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            Private _path As String = SecondaryResource.GetString2(4625184)
            ''' <summary>
            ''' _stampPath is used two ways: relative to the container node in the constructor, and
            ''' against the whole document in the properties.
            ''' </summary>
            Private _stampPath As String = SecondaryResource.GetString2(2954310)
            Friend StampNode As XmlNode
            Friend _stampDetails As StampDetails

            ''' <summary>
            ''' The container is created whenever it is missing, whatever exists says. exists only
            ''' decides whether a missing stamp element is appended. StampDetails is built last
            ''' because its constructor selects the container by the same resource path as _path
            ''' here.
            ''' </summary>
            Public Sub New(ByVal document As XmlDocument, Optional ByVal create As Boolean = True, Optional ByVal exists As Boolean = False)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' A second prefix is needed because _stampPath and the stamp element use the
                ' ComplementNamespace.
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(386032), ComplementNamespace)
                InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                If InvoiceSection.GetNode(Me) Is Nothing Then
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _rootPath, _nsManager))
                    XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386329), SecondaryResource.GetString2(2901049), CfdiNamespace))
                    ' After the append, the container is selected again so the section node points
                    ' at the new container, not at the root.
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                End If
                ' StampNode is searched under the container, not from the document root.
                StampNode = XmlDom.SelectNode(InvoiceSection.GetNode(Me), _stampPath, _nsManager)
                If StampNode Is Nothing AndAlso Not exists Then
                    ' The stamp element is created with the second prefix and ComplementNamespace,
                    ' while the container above uses CfdiNamespace.
                    StampNode = XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386032), SecondaryResource.GetString2(4625581), ComplementNamespace))
                End If
                _stampDetails = New StampDetails(InvoiceSection.GetDocument(Me))
            End Sub

            ''' <summary>
            ''' StampVersion uses attribute resource 386148, the same name LocationInfo.LocationCity
            ''' writes on its own element.
            ''' </summary>
            Public Property StampVersion As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386148)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868812) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386148)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property StampSeal As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    ' StampSeal's getter passes a resource string as the fourth argument, where
                    ' the other getters here pass empty text.
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868816) <> 0, SecondaryResource.GetString2(4625038), "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' StampCertificate shares attribute resource 386115 with LocationInfo.LocationStreet.
            ''' </summary>
            Public Property StampCertificate As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386115)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868820) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386115)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' StampSerial shares attribute resource 386182 with InvoiceHeader.SourceSeal,
            ''' LocationInfo.LocationCode and StampDetails.StampSource.
            ''' </summary>
            Public Property StampSerial As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868824) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' StampUuid shares attribute resource 386165 with LocationInfo.LocationZone.
            ''' </summary>
            Public Property StampUuid As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386165)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868828) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386165)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' StampTime writes with IssueDate's pattern but reads with plain DateParser.Parse,
            ''' without IssueDate's substring replacement.
            ''' </summary>
            Public Property StampTime As Date
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    Return DateParser.Parse(AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868832) <> 0, "", ""))
                End Get
                Set(ByVal value As Date)
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _stampPath, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DateText.FormatDate(value, SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps an element under the root whose properties use StampInfo's attribute name
        ''' resources: LocationCode matches StampSerial, LocationState StampSeal, LocationDate
        ''' StampTime, LocationCity StampVersion, LocationStreet StampCertificate and LocationZone
        ''' StampUuid. It has no exists flag, so a missing element is always created.
        ''' </summary>
        Public NotInheritable Class LocationInfo
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            Private _path As String = SecondaryResource.GetString2(4625249)

            Public Sub New(ByVal document As XmlDocument)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                If XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager) Is Nothing Then
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _rootPath, _nsManager))
                    XmlDom.AppendChild(InvoiceSection.GetNode(Me), XmlDom.CreateElement(InvoiceSection.GetDocument(Me), SecondaryResource.GetString2(386032), SecondaryResource.GetString2(4625316), CfdiNamespace))
                End If
            End Sub

            ''' <summary>
            ''' Every location property reselects _path from the document and passes its value
            ''' through with no emptiness check.
            ''' </summary>
            Public Property LocationCode As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868836) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property LocationState As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868840) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(70519)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' Written with pattern resource 4623291 and read back with plain DateParser.Parse, as
            ''' StampInfo.StampTime is.
            ''' </summary>
            Public Property LocationDate As Date
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return DateParser.Parse(AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868844) <> 0, "", ""))
                End Get
                Set(ByVal value As Date)
                    Dim attributeName As String = SecondaryResource.GetString2(386088)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DateText.FormatDate(value, SecondaryResource.GetString2(4623291)), "", "")
                End Set
            End Property

            Public Property LocationCity As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386148)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868848) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386148)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property LocationStreet As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386115)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868852) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386115)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            Public Property LocationZone As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386165)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868856) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386165)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Wraps a detail element inside the complement container, with a second namespace prefix
        ''' bound to Setting12. It looks up the container and the detail node once at construction
        ''' but creates neither. Its properties reselect _path against the whole document.
        ''' </summary>
        Public NotInheritable Class StampDetails
            Inherits ReportXmlInfo

            Private _nsManager As XmlNamespaceManager
            Private _rootPath As String = SecondaryResource.GetString2(2953609)
            ''' <summary>
            ''' _parentPath is the same resource as StampInfo._path, which is why StampInfo makes
            ''' sure the container exists before constructing this class.
            ''' </summary>
            Private _parentPath As String = SecondaryResource.GetString2(4625184)
            Friend DetailNode As XmlNode
            Friend TotalsNode As XmlNode
            Friend TaxesNode As XmlNode
            Friend ExtraNode As XmlNode
            Friend Totals As StampTotals
            Friend Taxes As StampTaxes
            ''' <summary>
            ''' _path is declared after the node fields, but all field initializers run before the
            ''' constructor body, so it is set by the time the constructor uses it.
            ''' </summary>
            Private _path As String = SecondaryResource.GetString2(4625411)

            Public Sub New(ByVal document As XmlDocument)
                InvoiceSection.SetDocument(Me, document)
                _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                ' Setting12 is registered under its own prefix so that _path, which the properties
                ' evaluate against the document, can resolve names in that namespace.
                XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(4625528), Setting12)
                InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _parentPath, _nsManager))
                ' DetailNode is looked up relative to the container and stored, but the properties
                ' below select from the document instead of using it.
                DetailNode = XmlDom.SelectNode(InvoiceSection.GetNode(Me), _path, _nsManager)
            End Sub

            Public Property StampSource As String
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868860) <> 0, "", "")
                End Get
                Set(ByVal value As String)
                    Dim attributeName As String = SecondaryResource.GetString2(386182)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, value, "", "")
                End Set
            End Property

            ''' <summary>
            ''' The setter rounds with NumberRounding.Round to a digit count from PrimaryResource
            ''' and then formats, so the stored text carries the rounded value. The getter parses
            ''' the attribute with a resource constant as the last AttributeValue argument.
            ''' </summary>
            Public Property StampRate As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4625341)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return NumberParser.ToDouble(AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868864) <> 0, "", PrimaryResource.GetConstant(1868868)))
                End Get
                Set(ByVal value As Double)
                    value = NumberRounding.Round(value, PrimaryResource.GetConstant(1868872))
                    Dim attributeName As String = SecondaryResource.GetString2(4625341)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' StampBase follows StampRate's round-then-format rule, with its own digit constant.
            ''' </summary>
            Public Property StampBase As Double
                Get
                    Dim attributeName As String = SecondaryResource.GetString2(4625378)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    Return NumberParser.ToDouble(AttributeValue(InvoiceSection.GetNode(Me), attributeName, PrimaryResource.GetConstant(1868876) <> 0, "", PrimaryResource.GetConstant(1868880)))
                End Get
                Set(ByVal value As Double)
                    value = NumberRounding.Round(value, PrimaryResource.GetConstant(1868884))
                    Dim attributeName As String = SecondaryResource.GetString2(4625378)
                    InvoiceSection.SetNode(Me, XmlDom.SelectNode(InvoiceSection.GetDocument(Me), _path, _nsManager))
                    AttributeValue(InvoiceSection.GetNode(Me), attributeName, DecimalFormatter.Format(value), "", "")
                End Set
            End Property

            ''' <summary>
            ''' Holds ValueNode, which its own constructor doesn't set. ValueNode must be assigned
            ''' before any property is used, because every property reads or writes it directly.
            ''' </summary>
            Public NotInheritable Class StampTotals
                Inherits ReportXmlInfo

                Private _nsManager As XmlNamespaceManager
                Private _path As String = SecondaryResource.GetString2(4625411)
                Friend ValueNode As XmlNode

                Public Sub New(ByVal document As XmlDocument)
                    InvoiceSection.SetDocument(Me, document)
                    _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                    XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                    XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(4625528), Setting12)
                End Sub

                ''' <summary>
                ''' TotalText passes its value straight through to ValueNode.
                ''' </summary>
                Public Property TotalText As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297081)
                        Return AttributeValue(ValueNode, attributeName, PrimaryResource.GetConstant(1962260) <> 0, "", "")
                    End Get
                    Set(ByVal value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297081)
                        AttributeValue(ValueNode, attributeName, value, "", "")
                    End Set
                End Property

                Public Property TotalAmount As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297110)
                        Return NumberParser.ToDouble(AttributeValue(ValueNode, attributeName, PrimaryResource.GetConstant(1962264) <> 0, "", ""))
                    End Get
                    Set(ByVal value As Double)
                        value = NumberRounding.Round(value, PrimaryResource.GetConstant(1962268))
                        Dim attributeName As String = SecondaryResource.GetString2(5297110)
                        AttributeValue(ValueNode, attributeName, DecimalFormatter.Format(value), "", "")
                    End Set
                End Property

                ''' <summary>
                ''' TotalTax uses attribute resource 67510, the same name StampTaxes.TaxRate uses on
                ''' its own node.
                ''' </summary>
                Public Property TotalTax As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        Return NumberParser.ToDouble(AttributeValue(ValueNode, attributeName, PrimaryResource.GetConstant(1962272) <> 0, "", ""))
                    End Get
                    Set(ByVal value As Double)
                        value = NumberRounding.Round(value, PrimaryResource.GetConstant(1962276))
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        AttributeValue(ValueNode, attributeName, DecimalFormatter.Format(value), "", "")
                    End Set
                End Property
            End Class

            Partial Public NotInheritable Class StampTaxes
                Inherits ReportXmlInfo

                ''' <summary>
                ''' StampTaxes relies on LoadTaxNode, called at the end of its constructor, to fill
                ''' TaxNode, which every property uses directly.
                ''' </summary>
                Private _nsManager As XmlNamespaceManager
                Private _path As String = SecondaryResource.GetString2(4625411)
                Friend TaxNode As XmlNode

                Public Sub New(ByVal document As XmlDocument)
                    InvoiceSection.SetDocument(Me, document)
                    _nsManager = New XmlNamespaceManager(XmlDom.GetNameTable(InvoiceSection.GetDocument(Me)))
                    XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(2953602), CfdiNamespace)
                    XmlDom.AddNamespace(_nsManager, SecondaryResource.GetString2(4625528), Setting12)
                    ' LoadTaxNode is called after both prefixes are registered, so any select it
                    ' makes through _nsManager can resolve them.
                    LoadTaxNode()
                End Sub

                ''' <summary>
                ''' TaxText passes its value straight through to TaxNode.
                ''' </summary>
                Public Property TaxText As String
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297315)
                        Return AttributeValue(TaxNode, attributeName, PrimaryResource.GetConstant(1962280) <> 0, "", "")
                    End Get
                    Set(ByVal value As String)
                        Dim attributeName As String = SecondaryResource.GetString2(5297315)
                        AttributeValue(TaxNode, attributeName, value, "", "")
                    End Set
                End Property

                Public Property TaxAmount As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(5297348)
                        Return NumberParser.ToDouble(AttributeValue(TaxNode, attributeName, PrimaryResource.GetConstant(1962284) <> 0, "", ""))
                    End Get
                    Set(ByVal value As Double)
                        value = NumberRounding.Round(value, PrimaryResource.GetConstant(1962288))
                        Dim attributeName As String = SecondaryResource.GetString2(5297348)
                        AttributeValue(TaxNode, attributeName, DecimalFormatter.Format(value), "", "")
                    End Set
                End Property

                ''' <summary>
                ''' Shares its attribute name with StampTotals.TotalTax but reads and writes
                ''' TaxNode, and uses its own rounding constant.
                ''' </summary>
                Public Property TaxRate As Double
                    Get
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        Return NumberParser.ToDouble(AttributeValue(TaxNode, attributeName, PrimaryResource.GetConstant(1962292) <> 0, "", ""))
                    End Get
                    Set(ByVal value As Double)
                        value = NumberRounding.Round(value, PrimaryResource.GetConstant(1962296))
                        Dim attributeName As String = SecondaryResource.GetString2(67510)
                        AttributeValue(TaxNode, attributeName, DecimalFormatter.Format(value), "", "")
                    End Set
                End Property
            End Class
        End Class
#End Region

    End Class
End Namespace
