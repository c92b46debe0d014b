' Stores a relation key and two filter strings for a form, shows the key in a status caption when
' it is set, and opens help on a configured key. The constructor routes both the form's load and
' tab-page changes to one handler and wires four toolbar buttons.
Namespace Singletons
Public NotInheritable Class RelationsForm
    Private _relationKey As String = ""

    ''' <summary>
    ''' Read once per instance at construction from a resource constant; any nonzero value enables
    ''' it.
    ''' </summary>
    Friend _legacyLayoutEnabled As Boolean = PrimaryResource.GetConstant(1641192) <> 0
    Friend _filterStatus As String = ""
    Friend _filterSeries As String = ""

    Public Sub New()
        InitializeComponent()
        AddHandler MyBase.Load, AddressOf IntegracionDocumentos_Load
        ' Reusing the load handler here makes its work repeat on every tab switch.
        AddHandler XtraTabControl1.SelectedPageChanged, AddressOf IntegracionDocumentos_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
    End Sub

    Public Function GetRelationKey() As String
        Return _relationKey
    End Function

    Public Sub SetRelationKey(ByVal value As String)
        _relationKey = value
        ' Caption is a resource prefix joined with the new value, so it stays in step with
        ' GetRelationKey.
        Captions.SetCaption(ScreenMembers.GetBarStaticItem1(Me), TextJoin.Concat(SecondaryResource.GetString2(3936672), value))
    End Sub


#Region "Methods"
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            ' After opening help, the key still falls through to base processing below.
            Case PrimaryResource.GetConstant(1640988)
                ScreenHelp.OpenHelp(Me)
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function


#End Region

    Private Sub IntegracionDocumentos_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
