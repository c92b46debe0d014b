Namespace Singletons
    ''' <summary>
    ''' One-line helpers of the accounting screens: each forwards one plain operation.
    ''' </summary>
    Friend Module AccountingProxies
        ''' <summary>
        ''' Sets the tab index that AccountingRibbonForm opens on.
        ''' </summary>
        Friend Sub SetTabIndex(ByVal form As AccountingRibbonForm, ByVal value As Integer)
            form._TABIndex = value
        End Sub
    End Module
End Namespace
