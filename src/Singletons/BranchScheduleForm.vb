Namespace Singletons
Public NotInheritable Class BranchScheduleForm
    Dim TituloModulo As String = SecondaryResource.GetString2(63751)
    'Información General
    Public Property CurrentRow As DataRow
    ''' <summary>
    ''' Starts from a PrimaryResource constant, where any nonzero value means True; this initial
    ''' value does not change the ribbon's visibility.
    ''' </summary>
    Dim readOnlyValue As Boolean = PrimaryResource.GetConstant(1305324) <> 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property [ReadOnly] As Boolean
        Get
            Return readOnlyValue
        End Get
        Set(value As Boolean)
            readOnlyValue = value
            ' Only assigning this property changes the ribbon's visibility, which comes from one
            ' of two PrimaryResource constants depending on the new value.
            If value Then
                VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(1305064) <> 0)
            Else
                VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(1305068) <> 0)
            End If
        End Set
    End Property
End Class
End Namespace
