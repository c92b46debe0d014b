' One-line helpers that the CFDI invoice document classes call for their XML work. Each forwards
' one plain System.Xml operation; the document and node are the ReportXmlInfo section's own
' Document and Nodo properties.
Imports System.Xml

Namespace Singletons
    ''' <summary>
    ''' Lets the invoice section classes reach their Document, Nodo, HasInfo, Traslados and
    ''' Retenciones properties through late binding, and forwards each XML step to System.Xml. The
    ''' helpers fit the usual System.Xml order of calls. Prefixes must be added to a namespace
    ''' manager built on the document's name table before prefixed XPath selects anything, and nodes
    ''' must be created by the same document they are attached to. An enumerator taken from
    ''' EnumeratorHolder is released through AsDisposable and Disposer. Because section is typed
    ''' Object, a missing property shows only at run time as MissingMemberException.
    ''' </summary>
    Friend NotInheritable Class InvoiceSection
        Friend Shared Function GetDocument(ByVal section As Object) As XmlDocument
            ' The call resolves on the runtime type of section, so any object with a readable
            ' Document property works here.
            Return section.Document
        End Function

        Friend Shared Sub SetDocument(ByVal section As Object, ByVal document As XmlDocument)
            section.Document = document
        End Sub

        Friend Shared Function GetNode(ByVal section As Object) As XmlNode
            Return section.Nodo
        End Function

        Friend Shared Sub SetNode(ByVal section As Object, ByVal node As XmlNode)
            section.Nodo = node
        End Sub

        Friend Shared Sub SetHasInfo(ByVal section As Object, ByVal value As Boolean)
            section.HasInfo = value
        End Sub
    End Class

    Friend NotInheritable Class XmlDom
        ''' <summary>
        ''' A new XmlNamespaceManager for this document takes this table as its argument.
        ''' </summary>
        Friend Shared Function GetNameTable(ByVal document As XmlDocument) As XmlNameTable
            Return document.NameTable
        End Function

        Friend Shared Sub AddNamespace(ByVal manager As XmlNamespaceManager, ByVal prefix As String, ByVal uri As String)
            ' Every prefix used in an XPath given to SelectNode must be added here first, or the
            ' selection throws XPathException for the undefined prefix.
            manager.AddNamespace(prefix, uri)
        End Sub

        Friend Shared Function SelectNode(ByVal node As XmlNode, ByVal xpath As String, ByVal manager As XmlNamespaceManager) As XmlNode
            ' Returns the first match in document order, or Nothing when no node matches.
            Return node.SelectSingleNode(xpath, manager)
        End Function

        Friend Shared Function CreateDeclaration(ByVal document As XmlDocument, ByVal version As String, ByVal encoding As String, ByVal standalone As String) As XmlDeclaration
            ' Version must be "1.0" and standalone must be "yes", "no" or empty, otherwise
            ' ArgumentException is thrown; an empty encoding leaves that attribute out.
            Return document.CreateXmlDeclaration(version, encoding, standalone)
        End Function

        Friend Shared Function InsertBefore(ByVal parent As XmlNode, ByVal newChild As XmlNode, ByVal refChild As XmlNode) As XmlNode
            ' A Nothing refChild appends at the end; passing the root element as refChild puts a
            ' declaration in front of it as the document's first node.
            Return parent.InsertBefore(newChild, refChild)
        End Function

        Friend Shared Function CreateElement(ByVal document As XmlDocument, ByVal prefix As String, ByVal localName As String, ByVal namespaceURI As String) As XmlElement
            ' The element belongs to document but stays outside the tree until AppendChild or
            ' InsertBefore attaches it.
            Return document.CreateElement(prefix, localName, namespaceURI)
        End Function

        Friend Shared Function AppendChild(ByVal parent As XmlNode, ByVal newChild As XmlNode) As XmlNode
            ' A node from another document throws ArgumentException; a node already in the tree is
            ' moved, not copied.
            Return parent.AppendChild(newChild)
        End Function

        Friend Shared Function CreateAttribute(ByVal document As XmlDocument, ByVal prefix As String, ByVal localName As String, ByVal namespaceURI As String) As XmlAttribute
            Return document.CreateAttribute(prefix, localName, namespaceURI)
        End Function

        Friend Shared Sub SetValue(ByVal node As XmlNode, ByVal value As String)
            ' Works on attribute and text nodes; setting Value on an element node throws
            ' InvalidOperationException.
            node.Value = value
        End Sub

        Friend Shared Function SetAttributeNode(ByVal element As XmlElement, ByVal attribute As XmlAttribute) As XmlAttribute
            ' An existing attribute with the same name is replaced and returned; otherwise the
            ' result is Nothing.
            Return element.SetAttributeNode(attribute)
        End Function

        Friend Shared Function GetChildNodes(ByVal node As XmlNode) As XmlNodeList
            ' The list is live: nodes added or removed later show up in it, including during an
            ' enumeration.
            Return node.ChildNodes
        End Function
    End Class

    Friend NotInheritable Class RootLocator
        Friend Shared Function GetRoot(ByVal document As XmlDocument) As XmlElement
            ' Nothing when the document has no root element yet.
            Return document.DocumentElement
        End Function
    End Class

    Friend NotInheritable Class XmlNodeCaster
        Friend Shared Function Cast(ByVal value As Object) As XmlNode
            ' Nothing passes through as Nothing; any other value that is not an XmlNode throws
            ' InvalidCastException.
            Return CType(value, XmlNode)
        End Function
    End Class

    Friend NotInheritable Class EnumeratorHolder
        ''' <summary>
        ''' The four helpers below mirror a For Each loop: GetEnumerator once, MoveNext until it
        ''' returns False, GetCurrent after each True, then AsDisposable for the clean-up.
        ''' </summary>
        Friend Shared Function GetEnumerator(ByVal list As XmlNodeList) As IEnumerator
            Return list.GetEnumerator()
        End Function

        Friend Shared Function MoveNext(ByVal enumerator As IEnumerator) As Boolean
            Return enumerator.MoveNext()
        End Function

        Friend Shared Function GetCurrent(ByVal enumerator As IEnumerator) As Object
            ' Valid only after MoveNext has returned True.
            Return enumerator.Current
        End Function

        Friend Shared Function AsDisposable(ByVal enumerator As IEnumerator) As IDisposable
            ' Gives Nothing when the enumerator does not implement IDisposable, which the caller
            ' must check before calling Disposer.
            Return TryCast(enumerator, IDisposable)
        End Function
    End Class

    Friend NotInheritable Class Disposer
        Friend Shared Sub DisposeContainer(ByVal value As IDisposable)
            ' A Nothing value throws NullReferenceException, hence the AsDisposable check.
            value.Dispose()
        End Sub
    End Class

    Friend NotInheritable Class ListItems
        Friend Shared Function GetList(ByVal collection As Object) As IList
            ' Throws InvalidCastException when collection does not implement IList.
            Return CType(collection, IList)
        End Function

        Friend Shared Function GetItem(ByVal list As IList, ByVal index As Integer) As Object
            ' The index is zero-based.
            Return list(index)
        End Function
    End Class

    Friend NotInheritable Class ListInitializer
        Friend Shared Sub SetTraslados(ByVal section As Object, ByVal value As Object)
            ' Like InvoiceSection, this is late-bound: section must expose writable Traslados and
            ' Retenciones properties.
            section.Traslados = value
        End Sub

        Friend Shared Sub SetRetenciones(ByVal section As Object, ByVal value As Object)
            section.Retenciones = value
        End Sub
    End Class
End Namespace
