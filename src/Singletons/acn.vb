' Exposes a set of named settings kept as child elements of one XML node, each typed as text,
' integer or date. Every property gets its element name from SecondaryResource by a fixed number,
' then reads through ReadXMLNode or writes through SaveIniP against NodeIntial. Reads and writes
' only change the in-memory Doc, and NodeIntial must be set to a node of Doc before any property
' is used. Integer and date values are stored as text and converted on each access.
Imports DevExpress.XtraGrid
Imports DevExpress
Imports DevExpress.XtraLayout
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Xml
Imports System.Data.OleDb
Namespace Singletons
Public NotInheritable Class XmlRecordBase
End Class
Partial Public NotInheritable Class XmlElementRecord
#Region "Variable"
    ''' <summary>
    ''' Resolved once, when an instance is constructed, rather than on each use.
    ''' </summary>
    Private _IPLocal As String = SecondaryResource.GetString2(386197)
    ''' <summary>
    ''' Owns every element that SaveIniP adds, so any node passed as the parent must come from this
    ''' document, or AppendChild rejects the new element.
    ''' </summary>
    Friend Doc As New Xml.XmlDocument
    ''' <summary>
    ''' Parent node for every setting in this region. While it is Nothing, each getter and setter
    ''' fails on SelectSingleNode with a NullReferenceException.
    ''' </summary>
    Friend NodeIntial As Xml.XmlNode
    Friend NodeOutlook As Xml.XmlNode

#End Region

#Region "General Para"
    ''' <summary>
    ''' The getter and setter use the same resource number, so a value written here is read back
    ''' from the same element. When the element is absent, the getter returns empty text rather than
    ''' Nothing.
    ''' </summary>
    Public Property LenguageCode() As String

        Get
            Dim strKey As String = SecondaryResource.GetString2(49364)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(49364)
            SaveIniP(NodeIntial, strKey, Value, "", "")

        End Set

    End Property
    ''' <summary>
    ''' Follows the same read and write pattern as LenguageCode, under its own key.
    ''' </summary>
    Public Property CodeYear() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(70811)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(70811)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
  
    Public Property DefineCodePrefix() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(50194)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(50194)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    ''' <summary>
    ''' The setter writes the date in the format fetched by resource number 3403869. The getter
    ''' parses with CDate under the current culture, so reading back depends on CDate accepting that
    ''' text. A missing element yields empty text, and CDate("") throws InvalidCastException.
    ''' </summary>
    Public Property DateSetting1() As DateTime
        Get
            Dim strKey As String = SecondaryResource.GetString2(78385)
            Return CDate(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As DateTime)
            Dim strKey As String = SecondaryResource.GetString2(78385)
            SaveIniP(NodeIntial, strKey, Value.ToString(SecondaryResource.GetString2(3403869)), "", "")
        End Set
    End Property
    ''' <summary>
    ''' Stored as plain digits: setting 42 writes "42" and reading gives 42 again. A missing element
    ''' gives "", which CInt cannot convert, so the getter throws. Stored text such as "2.5" is
    ''' rounded by CInt to 2, using banker's rounding.
    ''' </summary>
    Public Property IntSetting1() As Integer
        Get
            Dim strKey As String = SecondaryResource.GetString2(70543)
            Return CInt(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As Integer)
            Dim strKey As String = SecondaryResource.GetString2(70543)
            SaveIniP(NodeIntial, strKey, CStr(Value), "", "")
        End Set
    End Property
    ''' <summary>
    ''' Has the same conversion and empty-element behaviour as IntSetting1, under a different key.
    ''' </summary>
    Public Property IntSetting2() As Integer
        Get
            Dim strKey As String = SecondaryResource.GetString2(81014)
            Return CInt(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As Integer)
            Dim strKey As String = SecondaryResource.GetString2(81014)
            SaveIniP(NodeIntial, strKey, CStr(Value), "", "")
        End Set
    End Property
    ''' <summary>
    ''' Text settings store the value unchanged and read it back unchanged. Only a missing element
    ''' is turned into empty text.
    ''' </summary>
    Public Property TextSetting1() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(248209)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(248209)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    Public Property TextSetting2() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(77410)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(77410)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    Public Property TextSetting3() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(28831)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(28831)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    Public Property TextSetting4() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(249888)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(249888)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    ''' <summary>
    ''' Every date setter uses the same format number, so all date settings share one stored layout.
    ''' </summary>
    Public Property DateSetting2() As DateTime
        Get
            Dim strKey As String = SecondaryResource.GetString2(249012)
            Return CDate(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As DateTime)
            Dim strKey As String = SecondaryResource.GetString2(249012)
            SaveIniP(NodeIntial, strKey, Value.ToString(SecondaryResource.GetString2(3403869)), "", "")
        End Set
    End Property
    ''' <summary>
    ''' Has the same format and missing-element behaviour as DateSetting1.
    ''' </summary>
    Public Property DateSetting3() As DateTime
        Get
            Dim strKey As String = SecondaryResource.GetString2(1860806)
            Return CDate(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As DateTime)
            Dim strKey As String = SecondaryResource.GetString2(1860806)
            SaveIniP(NodeIntial, strKey, Value.ToString(SecondaryResource.GetString2(3403869)), "", "")
        End Set
    End Property
    Public Property DateSetting4() As DateTime
        Get
            Dim strKey As String = SecondaryResource.GetString2(250008)
            Return CDate(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As DateTime)
            Dim strKey As String = SecondaryResource.GetString2(250008)
            SaveIniP(NodeIntial, strKey, Value.ToString(SecondaryResource.GetString2(3403869)), "", "")
        End Set
    End Property
    Public Property DateSetting5() As DateTime
        Get
            Dim strKey As String = SecondaryResource.GetString2(261152)
            Return CDate(ReadXMLNode(NodeIntial, strKey))
        End Get
        Set(ByVal Value As DateTime)
            Dim strKey As String = SecondaryResource.GetString2(261152)
            SaveIniP(NodeIntial, strKey, Value.ToString(SecondaryResource.GetString2(3403869)), "", "")
        End Set
    End Property
    ''' <summary>
    ''' Follows the same pattern as the other text settings, under its own key.
    ''' </summary>
    Public Property TextSetting5() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(70519)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(70519)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    Public Property TextSetting6() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(62362)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(62362)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    ''' <summary>
    ''' Has a larger resource number than its neighbours, but is read and written the same way.
    ''' </summary>
    Public Property TextSetting7() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(3403908)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(3403908)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property
    ''' <summary>
    ''' Last text setting, handled exactly like TextSetting7 under a different key.
    ''' </summary>
    Public Property TextSetting8() As String
        Get
            Dim strKey As String = SecondaryResource.GetString2(3403937)
            Return ReadXMLNode(NodeIntial, strKey)
        End Get
        Set(ByVal Value As String)
            Dim strKey As String = SecondaryResource.GetString2(3403937)
            SaveIniP(NodeIntial, strKey, Value, "", "")
        End Set
    End Property

    ''' <summary>
    ''' The text of the entry named key under node; empty when there is none.
    ''' </summary>
    Private Function ReadXMLNode(ByVal node As Xml.XmlNode, ByVal key As String) As String
        ' The key is evaluated as an XPath expression relative to node, so a plain name matches
        ' only direct children. If several children match, the first one wins. For example, a
        ' child holding "abc" under that name returns "abc".
        Dim entry As Xml.XmlNode = node.SelectSingleNode(key)
        If entry Is Nothing Then Return ""
        Return entry.InnerText
    End Function

    ''' <summary>
    ''' Writes value as the text of the entry named key under node, adding the entry when it is
    ''' missing. Every caller passes the two trailing texts empty.
    ''' </summary>
    Private Sub SaveIniP(ByVal node As Xml.XmlNode, ByVal key As String, ByVal value As String, ByVal section As String, ByVal comment As String)
        Dim entry As Xml.XmlNode = node.SelectSingleNode(key)
        ' The first write appends a new element. Later writes find that element and overwrite it,
        ' so repeated saves never create duplicates. The key must also be a valid element name for
        ' CreateElement.
        If entry Is Nothing Then entry = node.AppendChild(Doc.CreateElement(key))
        ' Assigning InnerText replaces all existing child content of the element with a single
        ' text value.
        entry.InnerText = value
    End Sub


#End Region
End Class
End Namespace
