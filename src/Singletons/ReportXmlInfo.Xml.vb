Imports System.Xml

Namespace Singletons
    ''' <summary>
    ''' The names under which the CFDI invoice sections (Invoice, InvoiceDocument, InvoiceDocument2)
    ''' reach ReportXmlInfo's document, current node and flag, and the attribute reader and writer
    ''' they all call.
    ''' </summary>
    Partial Public Class ReportXmlInfo

        Public Property Documento As XmlDocument
            Get
                Return Document
            End Get
            Set(value As XmlDocument)
                Document = value
            End Set
        End Property

        Public Property NodoPadre As XmlNode
            Get
                Return Nodo
            End Get
            Set(value As XmlNode)
                Nodo = value
            End Set
        End Property

        Public Property Node As XmlNode
            Get
                Return Nodo
            End Get
            Set(value As XmlNode)
                Nodo = value
            End Set
        End Property

        Public Property Exists As Boolean
            Get
                Return HasInfo
            End Get
            Set(value As Boolean)
                HasInfo = value
            End Set
        End Property

        ''' <summary>
        ''' The text of an attribute of node, or the fallback when the node or the attribute is
        ''' missing or empty. The flag that every getter passes is not read: nothing in the callers
        ''' shows what it changes.
        ''' </summary>
        Public Function AttributeValue(node As XmlNode, name As String, required As Boolean, namespaceUri As String, fallback As Object) As String
            Dim text As String = ""
            If node IsNot Nothing Then
                text = CType(node, XmlElement).GetAttribute(name, namespaceUri)
            End If
            If text = "" Then
                Return CStr(fallback)
            End If
            Return text
        End Function

        ''' <summary>
        ''' Writes an attribute of node, adding it when it is missing.
        ''' </summary>
        Public Sub AttributeValue(node As XmlNode, name As String, value As String, namespaceUri As String, fallback As Object)
            CType(node, XmlElement).SetAttribute(name, namespaceUri, value)
        End Sub

        Public Function ValorAtributo(nodo As XmlNode, atributo As String, requerido As Boolean, espacioNombres As String, predeterminado As Object) As String
            Return AttributeValue(nodo, atributo, requerido, espacioNombres, predeterminado)
        End Function

        Public Sub ValorAtributo(nodo As XmlNode, atributo As String, valor As String, espacioNombres As String, predeterminado As Object)
            AttributeValue(nodo, atributo, valor, espacioNombres, predeterminado)
        End Sub
    End Class
End Namespace
