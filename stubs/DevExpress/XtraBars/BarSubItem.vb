' Plain stand-in for DevExpress.XtraBars.BarSubItem: a BarItem shown as a drop-down button listing its item links.
Namespace DevExpress.XtraBars
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property ItemLinks As New List(Of BarItem)

        Protected Overrides Function NewButton() As ToolStripItem
            Dim b As New ToolStripDropDownButton()
            For Each item In ItemLinks
                b.DropDownItems.Add(item.CreateButton(False))
            Next
            Return b
        End Function
    End Class
End Namespace
