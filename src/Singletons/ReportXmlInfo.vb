' Holds thirteen strings read from resources when an instance is built, alongside an XML document,
' a node within it and a HasInfo flag. The constructor only sets HasInfo, so Document and Nodo
' stay Nothing until a caller assigns them.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraPrinting


Namespace Singletons
    Public Class ReportXmlInfo

        ''' <summary>
        ''' Each of these Friend fields calls GetString2 once for every new instance, in declaration
        ''' order.
        ''' </summary>
        Friend Setting01 As String = SecondaryResource.GetString2(461242)
        Friend CfdiNamespace As String = SecondaryResource.GetString2(461297)
        Friend Setting03 As String = SecondaryResource.GetString2(461352)
        Friend ComplementNamespace As String = SecondaryResource.GetString2(385949)
        Friend Setting05 As String = SecondaryResource.GetString2(461407)
        Friend SchemaLocation As String = SecondaryResource.GetString2(461539)
        Friend Setting07 As String = SecondaryResource.GetString2(461703)
        Friend Setting08 As String = SecondaryResource.GetString2(461867)
        Friend Setting09 As String = SecondaryResource.GetString2(461922)
        Friend Setting10 As String = SecondaryResource.GetString2(462096)
        Friend Setting11 As String = SecondaryResource.GetString2(462155)
        Friend Setting12 As String = SecondaryResource.GetString2(462333)
        Friend Setting13 As String = SecondaryResource.GetString2(462394)
        Public Property Document As System.Xml.XmlDocument
        Public Property Nodo As System.Xml.XmlNode
        Public Property HasInfo As Boolean

        ''' <summary>
        ''' Field initializers run before this body, so every Setting field already holds its string
        ''' when SetHasInfo gets this instance.
        ''' </summary>
        Public Sub New()
            ' HasInfo is passed as whether the resource constant differs from zero, so any nonzero
            ' value gives True.
            InvoiceSection.SetHasInfo(Me, PrimaryResource.GetConstant(178468) <> 0)
        End Sub
    End Class
End Namespace
