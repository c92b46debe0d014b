' Holds a form whose caption is set from a resource constant and whose constructor wires its load,
' closing and toolbar click handlers. It also opens screen help on a key defined in a resource.
Namespace Singletons
Public NotInheritable Class ShipmentGuideForm

    Public Sub New()
        FormCaptionSetter.Apply(Me, PrimaryResource.GetConstant(799688))
        InitializeComponent()
        AddHandler Load, AddressOf ShipmentGuideForm_Load
        AddHandler FormClosing, AddressOf ShipmentGuideForm_FormClosing
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub

    Public Property IDGuia As Integer

    Public Property LOG_GuiasFrm As GuideListForm

    ''' <summary>
    ''' The resource-defined key opens screen help. Every key, including that one, is then passed to
    ''' MyBase, so the base class always decides the return value.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case CType(PrimaryResource.GetConstant(799624), Keys)
                ScreenHelp.OpenHelp(Me)
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub ShipmentGuideForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ShipmentGuideForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
