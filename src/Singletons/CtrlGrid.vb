Namespace Singletons.CtrlGrid
    ''' <summary>
    ''' Bar helpers of the grid screens.
    ''' </summary>
    Friend NotInheritable Class FuncionesGridView
        ''' <summary>
        ''' Adds a check item with the caption to the first group of the form's ribbon.
        ''' </summary>
        Friend Shared Sub AddBarFirstRight(ByVal form As Form, ByVal caption As String, ByVal hint As String)
            Dim ribbon = form.Controls.OfType(Of DevExpress.XtraBars.Ribbon.RibbonControl)().FirstOrDefault()
            If ribbon Is Nothing OrElse ribbon.Pages.Count = 0 OrElse ribbon.Pages(0).Groups.Count = 0 Then Return
            Dim item As New DevExpress.XtraBars.BarCheckItem() With {.Caption = caption}
            ribbon.Items.Add(item)
            ribbon.Pages(0).Groups(0).ItemLinks.Add(item)
        End Sub
    End Class
End Namespace
