' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonStatusBar: a control docked at the bottom showing its item links as a tool strip.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonStatusBar
        Inherits Control

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 25
        End Sub

        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New List(Of BarItem)

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Controls.Count > 0 Then Return
            Dim strip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
            For Each item In ItemLinks
                strip.Items.Add(item.CreateButton(False))
            Next
            Controls.Add(strip)
        End Sub
    End Class
End Namespace
