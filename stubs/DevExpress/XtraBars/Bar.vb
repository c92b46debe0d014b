' Plain stand-in for DevExpress.XtraBars.Bar: a component whose item links show as a tool strip in the dock control it docks to.
Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Class Bar
        Inherits Component

        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property StandaloneBarDockControl As StandaloneBarDockControl
        Public ReadOnly Property ItemLinks As New List(Of BarItem)

        Friend Function CreateStrip() As ToolStrip
            Dim strip As New ToolStrip() With {.Text = Text}
            If DockStyle = BarDockStyle.Left OrElse DockStyle = BarDockStyle.Right Then
                strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            End If
            For Each item In ItemLinks
                strip.Items.Add(item.CreateButton(False))
            Next
            Return strip
        End Function
    End Class
End Namespace
