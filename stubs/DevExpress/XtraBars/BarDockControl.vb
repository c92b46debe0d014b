' Plain stand-in for DevExpress.XtraBars.BarDockControl: a plain WinForms Panel showing its manager's bars for its edge as tool strips.
Namespace DevExpress.XtraBars
    Public Class BarDockControl
        Inherits Panel

        Public Sub New()
            Size = New Size(0, 0)
        End Sub

        Public Property Manager As BarManager

        Protected Overridable ReadOnly Property Place As BarDockStyle
            Get
                Select Case Dock
                    Case DockStyle.Top : Return BarDockStyle.Top
                    Case DockStyle.Bottom : Return BarDockStyle.Bottom
                    Case DockStyle.Left : Return BarDockStyle.Left
                    Case DockStyle.Right : Return BarDockStyle.Right
                End Select
                Return BarDockStyle.None
            End Get
        End Property

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' Strips are built once, when the handle is made, so bars or links added later do not
            ' appear, unlike DevExpress, which lays its dock controls out again as bars change.
            If Manager Is Nothing OrElse Controls.Count > 0 Then Return
            Dim vertical = Place = BarDockStyle.Left OrElse Place = BarDockStyle.Right
            Dim extent = 0
            For Each bar In Manager.BarsAt(Place, Me)
                Dim strip = bar.CreateStrip()
                strip.Dock = If(vertical, DockStyle.Left, DockStyle.Top)
                Controls.Add(strip)
                strip.BringToFront()
                extent += If(vertical, strip.Width, strip.Height)
            Next
            If vertical Then Width = extent Else Height = extent
        End Sub
    End Class
End Namespace
