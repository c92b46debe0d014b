Imports System.Xml

Namespace Singletons
    ''' <summary>
    ''' The loaders of the CFDI 4.0 sections: each one reads the elements already in the document
    ''' into its section's list. The element names are the ones the sections create.
    ''' </summary>
    Partial Public NotInheritable Class InvoiceDocument

        ''' <summary>
        ''' Runs before the document is created; nothing in the program's files shows what it sets up.
        ''' </summary>
        Private Sub InitializeReadOnly()
        End Sub

        Partial Public NotInheritable Class ConceptList

            Private Sub LoadConcepts()
                If Me.Node Is Nothing Then Exit Sub
                For Each child As XmlNode In Me.Node.ChildNodes
                    Conceptos.Add(New ConceptItem(Me.Document, child))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class ConceptItem

            Partial Public NotInheritable Class ConceptTaxes

                Partial Public NotInheritable Class TransferTaxList

                    ''' <summary>
                    ''' Reads the transfers of the product node's taxes element.
                    ''' </summary>
                    Private Sub LoadTransfers()
                        Dim taxesNode As XmlNode = NodoProducto(SecondaryResource.GetString2(465426), CfdiNamespace)
                        If taxesNode Is Nothing Then Exit Sub
                        NodoCLS = taxesNode(SecondaryResource.GetString2(2314142), CfdiNamespace)
                        If NodoCLS Is Nothing Then Exit Sub
                        For Each child As XmlNode In NodoCLS.ChildNodes
                            Dim transfer As New TransferTax(Me.Document)
                            transfer.NodoCLS = child
                            Traslados.Add(transfer)
                        Next
                    End Sub
                End Class

                Partial Public NotInheritable Class WithholdingList

                    ''' <summary>
                    ''' Reads the withholdings of the product node's taxes element.
                    ''' </summary>
                    Private Sub LoadWithholdings()
                        Dim taxesNode As XmlNode = NodoProducto(SecondaryResource.GetString2(465426), CfdiNamespace)
                        If taxesNode Is Nothing Then Exit Sub
                        NodoCLS = taxesNode(SecondaryResource.GetString2(1596850), CfdiNamespace)
                        If NodoCLS Is Nothing Then Exit Sub
                        For Each child As XmlNode In NodoCLS.ChildNodes
                            Dim withholding As New WithholdingTax(Me.Document)
                            withholding.NodoCLS = child
                            Retenciones.Add(withholding)
                        Next
                    End Sub
                End Class
            End Class
        End Class

        Partial Public NotInheritable Class TransferList

            Private Sub ReadTransfers()
                Me.Node = Me.Document.SelectSingleNode(transfersPath, namespaceManager)
                If Me.Node Is Nothing Then Exit Sub
                For Each child As XmlNode In Me.Node.ChildNodes
                    Traslados.Add(New TransferEntry(Me.Document, child))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class WithholdingTaxes

            Private Sub ReadWithholdings()
                Me.Node = Me.Document.SelectSingleNode(withholdingsPath, namespaceManager)
                If Me.Node Is Nothing Then Exit Sub
                For Each child As XmlNode In Me.Node.ChildNodes
                    Retenciones.Add(New WithholdingEntry(Me.Document, child))
                Next
            End Sub
        End Class
    End Class
End Namespace
