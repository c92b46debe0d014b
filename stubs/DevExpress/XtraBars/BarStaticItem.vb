' Plain stand-in for DevExpress.XtraBars.BarStaticItem: a BarItem shown as a tool strip label.
Namespace DevExpress.XtraBars
    Public Class BarStaticItem
        Inherits BarItem

        Protected Overrides Function NewButton() As ToolStripItem
            Return New ToolStripLabel()
        End Function
    End Class
End Namespace
