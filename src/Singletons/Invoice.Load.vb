Imports System.Xml

Namespace Singletons
    ''' <summary>
    ''' The loaders of the CFDI sections: each one reads the elements already in the document into
    ''' its section's list or node. The element names are the ones the sections create.
    ''' </summary>
    Partial Public NotInheritable Class Invoice

        ''' <summary>
        ''' Runs before the document is created; nothing in the program's files shows what it loads.
        ''' </summary>
        Private Sub cargaCFDi()
        End Sub

        ''' <summary>
        ''' The namespace manager of the document, with the voucher prefix bound to its namespace.
        ''' </summary>
        Private Function CrearNamespaceManager() As XmlNamespaceManager
            NamespaceManager = New XmlNamespaceManager(Documento.NameTable)
            NamespaceManager.AddNamespace(SecondaryResource.GetString2(2953602), CfdiNamespace)
            Return NamespaceManager
        End Function

        Partial Public NotInheritable Class ConceptList

            Private Sub CargarConceptos()
                Dim nodoConceptos As XmlNode = _documento.SelectSingleNode(_rutaConceptos, _nsm)
                If nodoConceptos Is Nothing Then Exit Sub
                For Each nodo As XmlNode In nodoConceptos.ChildNodes
                    List.Add(New Concept(_documento, nodo))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class Concept

            Partial Public NotInheritable Class ConceptTaxes

                Partial Public NotInheritable Class TransferTaxes

                    ''' <summary>
                    ''' Reads the transfers of the product node's taxes element.
                    ''' </summary>
                    Private Sub CargarTraslados()
                        Dim nodoImpuestos As XmlNode = NodoProducto(SecondaryResource.GetString2(465426), CfdiNamespace)
                        If nodoImpuestos Is Nothing Then Exit Sub
                        NodoCLS = nodoImpuestos(SecondaryResource.GetString2(2314142), CfdiNamespace)
                        If NodoCLS Is Nothing Then Exit Sub
                        For Each nodo As XmlNode In NodoCLS.ChildNodes
                            Dim traslado As New TransferItem(Documento)
                            traslado.NodoCLS = nodo
                            Traslados.Add(traslado)
                        Next
                    End Sub
                End Class

                Partial Public NotInheritable Class WithholdingTaxes

                    ''' <summary>
                    ''' Reads the withholdings of the product node's taxes element.
                    ''' </summary>
                    Private Sub CargarRetenciones()
                        Dim nodoImpuestos As XmlNode = NodoProducto(SecondaryResource.GetString2(465426), CfdiNamespace)
                        If nodoImpuestos Is Nothing Then Exit Sub
                        NodoCLS = nodoImpuestos(SecondaryResource.GetString2(1596850), CfdiNamespace)
                        If NodoCLS Is Nothing Then Exit Sub
                        For Each nodo As XmlNode In NodoCLS.ChildNodes
                            Dim retencion As New WithholdingItem(Documento)
                            retencion.NodoCLS = nodo
                            Retenciones.Add(retencion)
                        Next
                    End Sub
                End Class
            End Class
        End Class

        Partial Public NotInheritable Class TransferTotals

            Private Sub CargarTrasladosTotales()
                NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                If NodoPadre Is Nothing Then Exit Sub
                For Each nodo As XmlNode In NodoPadre.ChildNodes
                    Traslados.Add(New TransferDetail(Documento, True, nodo))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class WithholdingTotals

            Private Sub CargarRetencionesTotales()
                NodoPadre = Documento.SelectSingleNode(_ruta, _nsm)
                If NodoPadre Is Nothing Then Exit Sub
                For Each nodo As XmlNode In NodoPadre.ChildNodes
                    Retenciones.Add(New WithholdingDetail(Documento, True, nodo))
                Next
            End Sub
        End Class

        Partial Public NotInheritable Class Voucher

            Partial Public NotInheritable Class VoucherTotals

                Private Sub CargarTotales()
                    NodoTotal = Documento.SelectSingleNode(_rutaDocumento, _nsm)
                End Sub
            End Class
        End Class
    End Class
End Namespace
