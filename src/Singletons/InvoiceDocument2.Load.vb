Imports System.Xml

Namespace Singletons
    ''' <summary>
    ''' The loaders of the CFDI 3.2 sections: each one reads the elements already in the document
    ''' into its section's list or node.
    ''' </summary>
    Partial Public NotInheritable Class InvoiceDocument2

        ''' <summary>
        ''' Runs before the document is created; nothing in the program's files shows what it loads.
        ''' </summary>
        Private Sub LoadDefaults()
        End Sub

        Partial Public NotInheritable Class ConceptCollection

            Private Sub LoadConcepts()
                Dim conceptsNode As XmlNode = _document.SelectSingleNode(_path, _nsManager)
                If conceptsNode Is Nothing Then Exit Sub
                For Each child As XmlNode In conceptsNode.ChildNodes
                    Dim item As New Concept(_document)
                    item.ConceptNode = child
                    List.Add(item)
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class TransferTaxes

            Private Sub LoadTraslados()
                Nodo = Document.SelectSingleNode(_path, _nsManager)
                If Nodo Is Nothing Then Exit Sub
                For Each child As XmlNode In Nodo.ChildNodes
                    Traslados.Add(New TransferTax(Document, True, child))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class WithholdingTaxes

            Private Sub LoadRetenciones()
                Nodo = Document.SelectSingleNode(_path, _nsManager)
                If Nodo Is Nothing Then Exit Sub
                For Each child As XmlNode In Nodo.ChildNodes
                    Retenciones.Add(New Withholding(Document, True, child))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class StampDetails

            Partial Public NotInheritable Class StampTaxes

                Private Sub LoadTaxNode()
                    TaxNode = Document.SelectSingleNode(_path, _nsManager)
                End Sub
            End Class
        End Class
    End Class
End Namespace
