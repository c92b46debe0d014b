' Plain stand-in for DevExpress.XtraBars.BarManager: a component holding the bars and items that its dock controls show.
Namespace DevExpress.XtraBars
    Public Class BarManager
        Inherits Component

        Public Sub New()
            Items = New BarItems(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property Form As Control
        Public Property StatusBar As Bar
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of Control)
        Public ReadOnly Property Items As BarItems

        ' The bars that dock at the given place: the status bar at the bottom, the rest where they say.
        Friend Function BarsAt(place As BarDockStyle, standalone As Control) As List(Of Bar)
            Return Bars.Where(Function(b) If(b Is StatusBar, place = BarDockStyle.Bottom,
                b.DockStyle = place AndAlso (place <> BarDockStyle.Standalone OrElse b.StandaloneBarDockControl Is standalone))).ToList()
        End Function
    End Class
End Namespace
