Imports DevExpress.XtraTreeList

Namespace Singletons
Public NotInheritable Class RibbonMainForm2

#Region "Menu"
    Dim SystemMenu As BindingSource = New BindingSource
#End Region


#Region "Menu Independiente"

    ''' <summary>
    ''' Area starts as an empty string, not Nothing, until assigned.
    ''' </summary>
    Public Property Area As String = ""

    Dim MenuData As DataSet = New DataSet
    Dim MenuForm As SystemMenuForm = New SystemMenuForm

#End Region


End Class
End Namespace
